' Checks the license and updates, and wraps cCrypt encryption. Lizenzpruefung compares the stored
' license setting with Liz and sets the main window title, showing the shareware form on a
' mismatch. Both update checks download a version text from the configured URL into the common
' app-data path, compare it with the running version and delete the file in either branch; only
' the manual check reports the case where there is no newer version. The Key functions call cCrypt
' with size 256 and a password from one of the Form1 combo boxes or from a literal, and return its
' result string.
Imports System.Security.Cryptography, System.Text, System.Net


Module Module1
    ''' <summary>
    ''' Any stored license setting that differs from this value counts as shareware.
    ''' </summary>
    Public Liz As String = "<LICENSE-CODE>"

    Public Sub Lizenzpruefung()

        If My.Settings.Lizenzcode <> Liz Then
            Form1.Text = "Streng vertraulich  -   SHAREWARE (Testversion)"
            ' The pulsing button and the form are owned by Form1, so the shareware form opens over
            ' the main window.
            frmShareware.ButtonX2.Pulse()
            frmShareware.Show(Form1)
        Else
            Form1.Text = "Streng vertraulich  -  Vollversion"
        End If

    End Sub
    Public Sub Updatepruefung()
        ' These settings apply to the whole process, so they must be set before DownloadFile to
        ' make the HTTPS request use TLS 1.2.
        ServicePointManager.Expect100Continue = True
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

        'Download ausführen
        If My.Computer.Network.IsAvailable Then
            ' Without an overwrite argument, DownloadFile throws if the file already exists, so
            ' both branches below delete it so that the next check can run.
            My.Computer.Network.DownloadFile(My.Settings.UpdateUrl, Application.CommonAppDataPath & "sv_update.ini")

            'Ini Datei öffnen und den Inhalt Auslesen und je nach Version laden und starten
            Dim dateiinhalt As String
            dateiinhalt = My.Computer.FileSystem.ReadAllText(Application.CommonAppDataPath & "sv_update.ini")
            ' A text that is no version counts as no newer version.
            Dim neueVersion As Version = Nothing
            If Version.TryParse(dateiinhalt.Trim(), neueVersion) AndAlso neueVersion > My.Application.Info.Version Then
                ' The label is given the untrimmed file text, wrapped in markup for size and
                ' colour.
                frmAutoUpdate.lblOnline.Text = "<b><font size=" & Chr(34) & "+10" & Chr(34) & ">" &
                                     "<font color=" & Chr(34) & "#B02B2C" & Chr(34) & ">" & dateiinhalt &
                                     "</font></font></b>"
                frmAutoUpdate.Show(Form1)
                With Form1
                    ' Both menu buttons get the mark "1" so that the update shows outside the
                    ' dialog too.
                    .ButtonItem2.NotificationMarkText = "1"
                    .ButtonItem17.NotificationMarkText = "1"
                End With


                Kill(Application.CommonAppDataPath & "sv_update.ini")
                ' The alert settings are static and are set just before Show so that they apply to
                ' this alert.
                DevComponents.DotNetBar.Controls.DesktopAlert.AlertPosition = DevComponents.DotNetBar.Controls.eAlertPosition.BottomRight
                DevComponents.DotNetBar.Controls.DesktopAlert.AlertColor = DevComponents.DotNetBar.Controls.eDesktopAlertColor.Yellow
                DevComponents.DotNetBar.Controls.DesktopAlert.AutoCloseTimeOut = 10
                DevComponents.DotNetBar.Controls.DesktopAlert.TextMarkupEnabled = True
                DevComponents.DotNetBar.Controls.DesktopAlert.Show("Es ist eine neue Version verfügbar. Bitte aktualisieren Sie die Software <b>Streng vertraulich</b>.", My.Resources.NewUpdate)
            Else
                'Tatsächlich keine neue Version
                Kill(Application.CommonAppDataPath & "sv_update.ini")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same steps as Updatepruefung, except that when no newer version is found it shows
    ''' frmNoUpdate modally. Without a network connection nothing is shown.
    ''' </summary>
    Public Sub Updatepruefung_manuell()
        ServicePointManager.Expect100Continue = True
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

        'Download ausführen
        If My.Computer.Network.IsAvailable Then
            My.Computer.Network.DownloadFile(My.Settings.UpdateUrl, Application.CommonAppDataPath & "sv_update.ini")

            'Ini Datei öffnen und den Inhalt Auslesen und je nach Version laden und starten
            Dim dateiinhalt As String

            dateiinhalt = My.Computer.FileSystem.ReadAllText(Application.CommonAppDataPath & "sv_update.ini")
            ' A text that is no version counts as no newer version.
            Dim neueVersion As Version = Nothing
            If Version.TryParse(dateiinhalt.Trim(), neueVersion) AndAlso neueVersion > My.Application.Info.Version Then
                frmAutoUpdate.lblOnline.Text = "<b><font size=" & Chr(34) & "+10" & Chr(34) & ">" &
                                     "<font color=" & Chr(34) & "#B02B2C" & Chr(34) & ">" & dateiinhalt &
                                     "</font></font></b>"
                frmAutoUpdate.Show(Form1)
                With Form1
                    .ButtonItem2.NotificationMarkText = "1"
                    .ButtonItem17.NotificationMarkText = "1"
                End With

                Kill(Application.CommonAppDataPath & "sv_update.ini")
                DevComponents.DotNetBar.Controls.DesktopAlert.AlertPosition = DevComponents.DotNetBar.Controls.eAlertPosition.BottomRight
                DevComponents.DotNetBar.Controls.DesktopAlert.AlertColor = DevComponents.DotNetBar.Controls.eDesktopAlertColor.Yellow
                DevComponents.DotNetBar.Controls.DesktopAlert.AutoCloseTimeOut = 10
                DevComponents.DotNetBar.Controls.DesktopAlert.TextMarkupEnabled = True
                DevComponents.DotNetBar.Controls.DesktopAlert.Show("Es ist eine neue Version verfügbar. Bitte aktualisieren Sie die Software <b>Streng vertraulich</b>.", My.Resources.NewUpdate)
            Else
                'Tatsächlich keine neue Version
                Kill(Application.CommonAppDataPath & "sv_update.ini")

                ' Modal, so the caller waits until the user closes the notice.
                frmNoUpdate.ShowDialog(Form1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The password comes from the text of cmbPasswort. The result is untyped and so returns
    ''' Object.
    ''' </summary>
    Public Function KeyOn(Passwort As String)

        Dim crypt As New cCrypt
        crypt.Encrypt(256, Passwort, Form1.cmbPasswort.Text)


        Return crypt.EncryptedString

    End Function
    ''' <summary>
    ''' Decrypts with the text of cmbPasswort2, so the result only reverses KeyOn when that text
    ''' matches the one used when encrypting.
    ''' </summary>
    Public Function KeyOff(Passwort As String)

        Dim crypt As New cCrypt
        crypt.Decrypt(256, Passwort, Form1.cmbPasswort2.Text)


        Return crypt.DecryptedString
    End Function
    ''' <summary>
    ''' KeyOn1 and KeyOff1 form a pair with a fixed literal instead of text from the form.
    ''' </summary>
    Public Function KeyOn1(Passwort As String)

        Dim crypt As New cCrypt
        crypt.Encrypt(256, Passwort, "<ENCRYPTION-KEY>")
        Return crypt.EncryptedString
    End Function
    Public Function KeyOff1(Passwort As String)
        Dim crypt As New cCrypt
        crypt.Decrypt(256, Passwort, "<ENCRYPTION-KEY>")
        Return crypt.DecryptedString
    End Function
    ''' <summary>
    ''' Same call pattern as KeyOn1, with its own literal, paired with KeyOffTiB.
    ''' </summary>
    Public Function KeyOnTiB(Passwort As String)

        Dim crypt As New cCrypt
        crypt.Encrypt(256, Passwort, "<ENCRYPTION-KEY>")
        Return crypt.EncryptedString
    End Function
    Public Function KeyOffTiB(Passwort As String)
        Dim crypt As New cCrypt
        crypt.Decrypt(256, Passwort, "<ENCRYPTION-KEY>")
        Return crypt.DecryptedString
    End Function
End Module
