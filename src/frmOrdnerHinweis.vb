' Dialog form whose only button does nothing but close it.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Metro

Public Class frmOrdnerHinweis

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Me.Close()

    End Sub
End Class
