''' <summary>Encrypting and decrypting from the main window (jobs 2 and 3).</summary>
Public Class CryptTests

    Private Shared Function Encrypt(text As String, password As String) As String
        Forms.Form1.TextBoxX1.Text = text
        Forms.Form1.cmbPasswort.Text = password
        Forms.Form1.ButtonX1.PerformClick()
        Return Forms.Form1.TextBoxX2.Text
    End Function

    Private Shared Function Decrypt(text As String, password As String) As String
        Forms.Form1.TextBoxX1.Text = text
        Forms.Form1.cmbPasswort2.Text = password
        Forms.Form1.ButtonX2.PerformClick()
        Return Forms.Form1.TextBoxX2.Text
    End Function

    <Fact>
    Public Sub EncryptThenDecryptGivesBackTheText()
        Ui.Run(Sub()
                   For Each pair In {({"Treffen um 12 Uhr am Bahnhof.", "Sommer2024"}), ({"Zeile eins" & vbCrLf & "Größe: 5 € ß", "x#9!Wort"})}
                       Dim secret = Encrypt(pair(0), pair(1))
                       Assert.DoesNotContain(pair(0), secret)
                       Convert.FromBase64String(secret)
                       Assert.Equal(pair(0), Decrypt(secret, pair(1)))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Ui.Run(Sub()
                   Dim secret = Encrypt("Kontonummer 1234", "richtig")
                   Assert.Equal("Ungültiges Passwort!", Decrypt(secret, "falsch"))
               End Sub)
    End Sub
End Class
