''' <summary>The update check against a listener of the tests' own (job 13).</summary>
Public Class UpdateTests

    <Fact>
    Public Sub NewerVersionShowsUpdateAndMarksBothItems()
        Ui.Run(Sub()
                   ' The server answers every request with this text, and 9.9.9 is taken to be
                   ' newer than the program's version.
                   Ui.Server.Version = "9.9.9"
                   Updatepruefung()
                   Assert.True(Forms.frmAutoUpdate.Visible)
                   Assert.Contains("9.9.9", Forms.frmAutoUpdate.lblOnline.Text)
                   ' A newer version marks both the ButtonItem2 and the ButtonItem17 entries with
                   ' "1".
                   Assert.Equal("1", Forms.Form1.ButtonItem2.NotificationMarkText)
                   Assert.Equal("1", Forms.Form1.ButtonItem17.NotificationMarkText)
                   Forms.frmAutoUpdate.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub SameVersionShowsNothingAtStartAndSaysSoWhenAsked()
        Ui.Run(Sub()
                   Ui.Server.Version = Ui.ProgramVersion
                   ' The marks are cleared first, so an empty mark afterwards means this check did
                   ' not set it.
                   Forms.Form1.ButtonItem2.NotificationMarkText = ""
                   Forms.Form1.ButtonItem17.NotificationMarkText = ""
                   Dim requests = Ui.Server.Requests
                   Updatepruefung()
                   ' The count rises by exactly one before Updatepruefung returns, so the download
                   ' finishes within the call.
                   Assert.Equal(requests + 1, Ui.Server.Requests)
                   Assert.Empty(Application.OpenForms.OfType(Of frmAutoUpdate)())
                   Assert.Equal("", Forms.Form1.ButtonItem2.NotificationMarkText)
                   ' A version file that ends with a line break holds the same version.
                   Ui.Server.Version = Ui.ProgramVersion & vbCrLf
                   ' The trailing CrLf must not make the versions compare as different.
                   Updatepruefung()
                   Assert.Empty(Application.OpenForms.OfType(Of frmAutoUpdate)())

                   Dim shown As Form = Nothing
                   ' When the user asks for a check and the version is the same, a modal
                   ' frmNoUpdate opens, so the answer is armed before the click.
                   Ui.Answer(DialogResult.OK, Sub(window) shown = window)
                   Ui.ClickItem(Forms.Form1.MetroStatusBar1, "Nach Updates suchen")
                   Assert.IsType(Of frmNoUpdate)(shown)
               End Sub)
    End Sub
End Class
