''' <summary>The random password (job 6) and the rules of Password.Generate.</summary>
Public Class PasswordTests

    <Fact>
    Public Sub LinkFillsInARandomPassword()
        Ui.Run(Sub()
                   Dim form = Forms.frmPWneu
                   form.Show(Forms.Form1)
                   Dim link = form.LinkLabel1
                   ' OnLinkClicked is not public, so reflection raises LinkClicked the same way a
                   ' click on the first link would.
                   GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                       Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
                   Assert.Equal(10, form.TextBoxX2.Text.Length)
                   form.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub GenerateDrawsFromTheChosenSetsOnly()
        ' Arguments are length, lowercase, uppercase, digits, special characters, a string to add
        ' and a string to leave out. Lowercase alone gives ten letters a to z.
        Assert.Matches("^[a-z]{10}$", Password.Generate(10, True, False, False, False, "", ""))
        Assert.Matches("^[A-Z0-9]{30}$", Password.Generate(30, False, True, True, False, "", ""))
        ' Special characters are anything other than a letter or a digit.
        Assert.Matches("^[^a-zA-Z0-9]{30}$", Password.Generate(30, False, False, False, True, "", ""))
        ' Two calls with the same arguments should give different results.
        Assert.NotEqual(Password.Generate(10, True, True, True, True, "", ""), Password.Generate(10, True, True, True, True, "", ""))
    End Sub

    <Fact>
    Public Sub GenerateAddsTheFirstStringAndLeavesOutTheSecond()
        Dim generated = Password.Generate(60, False, False, True, False, "xy", "0123456")
        ' Digits minus "0123456" leaves 7, 8 and 9, and adding "xy" gives five allowed characters
        ' over 60 positions.
        Assert.Matches("^[789xy]{60}$", generated)
        Assert.Contains("x", generated)
    End Sub
End Class
