''' <summary>The replacement characters (job 9).</summary>
Public Class ZeichenTests

    <Fact>
    Public Sub EditedBoxIsSavedBySpeichern()
        Dim before = Settings.Z_A
        Ui.Run(Sub()
                   Dim form = Forms.frmZeichen
                   form.Show(Forms.Form1)
                   Assert.False(form.ProgressBarX1.Visible)
                   Assert.False(form.lblProzent.Visible)
                   Assert.Equal(Settings.Z_A, form.Zeichen1.Text)
                   form.Zeichen1.Text = "#"
                   form.ButtonX1.PerformClick()
                   Assert.True(Ui.WaitFor(Function() form.IsDisposed, 10000))
                   Assert.Equal("100%", form.lblProzent.Text)
                   Assert.Equal(100, form.ProgressBarX1.Value)
               End Sub)
        Settings.Reload()
        Assert.Equal("#", Settings.Z_A)
        Settings.Z_A = before
        Settings.Save()
    End Sub

    <Fact>
    Public Sub AbbrechenCloses()
        Ui.Run(Sub()
                   Dim form = Forms.frmZeichen
                   form.Show(Forms.Form1)
                   form.ButtonX2.PerformClick()
                   Assert.True(form.IsDisposed)
               End Sub)
    End Sub
End Class
