Imports System.IO

''' <summary>The file shredder (job 7).</summary>
Public Class ShredderTests

    <Fact>
    Public Sub DeleteOverwritesWithZerosThenRemovesAndTellsSo()
        Dim target = Path.GetTempFileName()
        ' 14 characters times 400 gives 5600 bytes, the exact length later checked as zeros.
        File.WriteAllText(target, String.Concat(Enumerable.Repeat("streng geheim ", 400)))
        ' A second name for the same data shows what the shredder left in it.
        Dim sameData = target & ".link"
        ' ln makes a hard link, so once the shredder removes target, sameData still reaches the
        ' same data and shows what was written into it.
        Process.Start("ln", target & " " & sameData).WaitForExit()
        Ui.Run(Sub()
                   Dim shredder = Forms.frmDateishredder
                   shredder.Show(Forms.Form1)
                   ' The open dialog is modal, so the handler is armed before the browse click. It
                   ' types the path into the editable combo and presses Open.
                   Ui.OnNextDialog(Sub(dialog)
                                       dialog.Controls.OfType(Of ComboBox)().First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = target
                                       dialog.Controls.OfType(Of Button)().First(Function(button) button.Text = "Open").PerformClick()
                                   End Sub)
                   ' The browse button is the single Button inside txtFilePath.
                   shredder.txtFilePath.Controls.OfType(Of Button)().Single().PerformClick()
                   Assert.Equal(target, shredder.txtFilePath.Text)
                   shredder.ButtonX1.PerformClick()
                   Assert.False(File.Exists(target))
                   ' The content was overwritten in place with 5600 zero bytes, keeping the file's
                   ' length, before the name was removed.
                   Assert.Equal(Enumerable.Repeat(CByte(0), 5600), File.ReadAllBytes(sameData))
                   ' The success message appears as a Label on the form, possibly after a delay,
                   ' so the test waits for it.
                   Assert.True(Ui.WaitFor(Function() shredder.Controls.OfType(Of Label)().Any(Function(toast) toast.Text = "Die Datei wurde erfolgreich vernichtet!")))
                   ' The path field is cleared after a successful shred.
                   Assert.Equal("", shredder.txtFilePath.Text)
                   shredder.Close()
               End Sub)
        File.Delete(sameData)
    End Sub

    <Fact>
    Public Sub MissingFileChangesNothingAndAFileInUseIsKeptWithAMessage()
        Dim target = Path.GetTempFileName()
        File.WriteAllText(target, "streng geheim")
        ' FileShare.None keeps the file open exclusively until the Using ends, so the shredder
        ' cannot open it.
        Using inUse As New FileStream(target, FileMode.Open, FileAccess.Read, FileShare.None)
            Ui.Run(Sub()
                       Dim shredder = Forms.frmDateishredder
                       shredder.Show(Forms.Form1)
                       shredder.txtFilePath.Text = Path.Combine(Path.GetTempPath(), "gibt-es-nicht.txt")
                       shredder.ButtonX1.PerformClick()
                       ' For a missing path, the button stays enabled and Timer1 is not started.
                       Assert.True(shredder.ButtonX1.Enabled)
                       Assert.False(shredder.Timer1.Enabled)

                       shredder.txtFilePath.Text = target
                       Dim told As String = ""
                       Ui.Answer(DialogResult.OK, Sub(window) told = window.Text)
                       shredder.ButtonX1.PerformClick()
                       ' A file in use produces a message box titled "Fehler" instead of a shred.
                       Assert.Equal("Fehler", told)
                       Assert.True(shredder.ButtonX1.Enabled)
                       Assert.False(shredder.Timer1.Enabled)
                       shredder.Close()
                   End Sub)
        End Using
        ' Once the lock is released, the content is unchanged.
        Assert.Equal("streng geheim", File.ReadAllText(target))
        File.Delete(target)
    End Sub
End Class
