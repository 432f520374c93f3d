Imports System.IO

''' <summary>Handing the result on to Notepad, WordPad and Word (job 4), through the stand-ins in stubs/bin.</summary>
Public Class HandOnTests

    <Fact>
    Public Sub ResultIsHandedToEachProgramAsAFile()
        Dim log = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("EDITOR_STUB_LOG", log)
        Ui.Run(Sub()
                   Forms.Form1.TextBoxX2.Text = "U2FsdGVkX1+geheim"
                   Forms.Form1.ButtonX4.PerformClick()
                   Forms.Form1.ButtonX5.PerformClick()
                   Forms.Form1.ButtonX6.PerformClick()
                   Assert.True(Ui.WaitFor(Function() File.ReadAllLines(log).Length >= 6))
               End Sub)
        Dim lines = File.ReadAllLines(log)
        For Each program In {"notepad.exe", "wordpad.exe", "winword.exe"}
            Dim i = Array.FindIndex(lines, Function(line) line.StartsWith(program & " "))
            Assert.True(i >= 0, program)
            ' The runtime's default encoding writes a byte order mark first.
            Assert.Equal("U2FsdGVkX1+geheim", lines(i + 1).TrimStart(ChrW(&HFEFF)))
        Next
        Assert.Matches("^notepad\.exe .+\.txt$", lines.First(Function(line) line.StartsWith("notepad.exe")))
        File.Delete(log)
    End Sub
End Class
