Imports System.IO

''' <summary>The folder protection (job 8), with the folder dialog answered as its user would.</summary>
Public Class FolderTests

    <Fact>
    Public Sub ProtectAddsTheSuffixAndOpenRemovesIt()
        Dim folder = Path.Combine(Path.GetTempPath(), "Daten" & Guid.NewGuid().ToString("N"))
        Dim locked = folder & ".{2559a1f2-21d7-11d4-bdaf-00c04f60b9f0}"
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "brief.txt"), "Inhalt")
        Ui.Run(Sub()
                   Dim form = Forms.frmOrdner
                   form.Show(Forms.Form1)
                   form.FolderBrowserDialog1.SelectedPath = folder
                   Ui.Answer(DialogResult.OK)
                   form.ButtonX5.PerformClick()
                   Assert.True(Directory.Exists(locked))
                   Assert.False(Directory.Exists(folder))
                   Assert.Contains(form.Controls.OfType(Of Label)(), Function(toast) toast.Text.StartsWith("Ordner erfolgreich gesichert!"))

                   form.TabControl1.SelectedTabIndex = 1
                   form.FolderBrowserDialog1.SelectedPath = locked
                   Ui.Answer(DialogResult.OK)
                   form.ButtonX4.PerformClick()
                   Assert.False(Directory.Exists(locked))
                   Assert.Equal("Inhalt", File.ReadAllText(Path.Combine(folder, "brief.txt")))
                   Assert.Equal(folder, form.txtUnBrowse.Text)
                   form.Close()
               End Sub)
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub ADriveRootIsNotRenamedAndOpenLeavesAnOrdinaryFolderAsItIs()
        Dim folder = Path.Combine(Path.GetTempPath(), "Daten" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Ui.Run(Sub()
                   Dim form = Forms.frmOrdner
                   form.Show(Forms.Form1)
                   Dim answered = 0
                   form.FolderBrowserDialog1.SelectedPath = Path.GetPathRoot(folder)
                   Ui.Answer(DialogResult.OK, Sub(window) answered += 1)
                   form.ButtonX5.PerformClick()
                   form.TabControl1.SelectedTabIndex = 1
                   Ui.Answer(DialogResult.OK, Sub(window) answered += 1)
                   form.ButtonX4.PerformClick()

                   form.FolderBrowserDialog1.SelectedPath = folder
                   Ui.Answer(DialogResult.OK, Sub(window) answered += 1)
                   form.ButtonX4.PerformClick()
                   Assert.Equal(3, answered)
                   Assert.Equal({folder}, Directory.GetDirectories(Path.GetTempPath(), Path.GetFileName(folder) & "*"))
                   form.Close()
               End Sub)
        Directory.Delete(folder, True)
    End Sub
End Class
