''' <summary>The replacement characters (job 9).</summary>
Public Class ZeichenTests

    <Fact>
    Public Sub EditedBoxIsSavedBySpeichernAndTheOthersKeepTheirDefaults()
        ' A new user: the file that Mono's settings provider names once a setting is read goes, as an
        ' earlier run may have left empty values in it.
        Dim unused = Settings.Z_A
        Dim provider = GetType(Configuration.LocalFileSettingsProvider).Assembly.GetType("System.Configuration.CustomizableFileSettingsProvider")
        IO.File.Delete(provider.GetProperty("UserLocalFullPath", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing))
        Settings.Reload()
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
        Assert.Equal("B", Settings.Z_B)
        Settings.Reset()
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
