''' <summary>
''' Shows a seven-page slide sequence (indices 0 to 6) in PageSlider1, which ButtonX1 and ButtonX2
''' step forward and back with wrap-around. ButtonX3 closes the form. Whenever the form closes, the
''' Kurzvor setting is set to 1 and persisted.
''' </summary>
Public Class frmKurzvorstellung
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        ' Advances one page, and page 6 wraps to 0. An index outside 0 to 6 matches no branch, so
        ' the page stays unchanged.
        If PageSlider1.SelectedPageIndex = 0 Then
            PageSlider1.SelectedPageIndex = 1
        ElseIf PageSlider1.SelectedPageIndex = 1 Then
            PageSlider1.SelectedPageIndex = 2
        ElseIf PageSlider1.SelectedPageIndex = 2 Then
            PageSlider1.SelectedPageIndex = 3
        ElseIf PageSlider1.SelectedPageIndex = 3 Then
            PageSlider1.SelectedPageIndex = 4
        ElseIf PageSlider1.SelectedPageIndex = 4 Then
            PageSlider1.SelectedPageIndex = 5
        ElseIf PageSlider1.SelectedPageIndex = 5 Then
            PageSlider1.SelectedPageIndex = 6
        ElseIf PageSlider1.SelectedPageIndex = 6 Then
            PageSlider1.SelectedPageIndex = 0
        End If
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        ' Goes back one page, and page 0 wraps to 6; for example, 3 becomes 2.
        If PageSlider1.SelectedPageIndex = 0 Then
            PageSlider1.SelectedPageIndex = 6
        ElseIf PageSlider1.SelectedPageIndex = 1 Then
            PageSlider1.SelectedPageIndex = 0
        ElseIf PageSlider1.SelectedPageIndex = 2 Then
            PageSlider1.SelectedPageIndex = 1
        ElseIf PageSlider1.SelectedPageIndex = 3 Then
            PageSlider1.SelectedPageIndex = 2
        ElseIf PageSlider1.SelectedPageIndex = 4 Then
            PageSlider1.SelectedPageIndex = 3
        ElseIf PageSlider1.SelectedPageIndex = 5 Then
            PageSlider1.SelectedPageIndex = 4
        ElseIf PageSlider1.SelectedPageIndex = 6 Then
            PageSlider1.SelectedPageIndex = 5
        End If

    End Sub

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        ' Closing raises FormClosed, which stores the setting below.
        Me.Close()
    End Sub

    Private Sub frmKurzvorstellung_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        ' The close handler runs on every close, including the window's own close box. Save
        ' persists the value beyond this run.
        My.Settings.Kurzvor = 1
        My.Settings.Save()
    End Sub

    Private Sub frmKurzvorstellung_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
