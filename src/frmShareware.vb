Public Class frmShareware

    ''' <summary>
    ''' Stores the entered licence code and checks it again: with a wrong code the notice shows anew.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        My.Settings.Lizenzcode = TextBoxX1.Text
        My.Settings.Save()
        Me.Close()
        Lizenzpruefung()
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        frmPayPal.Show(Me)
    End Sub
End Class
