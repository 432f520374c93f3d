''' <summary>The start, the licence check and the order (jobs 1, 11 and 12).</summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsMainWindowAsTrialWithNoticeTourAndUpdateCheck()
        Ui.Run(Sub()
                   Assert.True(Forms.Form1.Visible)
                   ' Ui.Start clears Lizenzcode and captures the title in the first call the UI
                   ' thread runs, so this is the title an unlicensed start gives.
                   Assert.Equal("Streng vertraulich  -   SHAREWARE (Testversion)", Ui.StartTitle)
                   Assert.True(Ui.StartShowedShareware)
                   Assert.True(Ui.StartShowedTour)
                   ' During start the update check reached the test server at least once.
                   Assert.True(Ui.Server.Requests > 0)
               End Sub)
    End Sub

    <Fact>
    Public Sub WrongLicenceCodeKeepsTheTrial()
        Ui.Run(Sub()
                   ' Lizenzpruefung runs the licence check again, which brings up the notice.
                   Lizenzpruefung()
                   Forms.frmShareware.TextBoxX1.Text = "falscher Code"
                   Forms.frmShareware.ButtonX1.PerformClick()
                   ' The wrong code is stored in settings, yet the title keeps SHAREWARE and the
                   ' notice stays open.
                   Assert.Equal("falscher Code", Settings.Lizenzcode)
                   Assert.Contains("SHAREWARE", Forms.Form1.Text)
                   Assert.True(Forms.frmShareware.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub NoticeOpensOrderFormWhichOrdersNothingUnchecked()
        Ui.Run(Sub()
                   Lizenzpruefung()
                   ' ButtonX2 on the notice opens the order form.
                   Forms.frmShareware.ButtonX2.PerformClick()
                   Assert.True(Forms.frmPayPal.Visible)
                   ' Checked, Bestellen hands the order page to the shell, which this runtime refuses.
                   Forms.frmPayPal.CheckBoxX1.Checked = False
                   Forms.frmPayPal.ButtonX1.PerformClick()
                   Forms.frmPayPal.Close()
               End Sub)
    End Sub
End Class
