Imports System.IO, System.Text, System.Windows.Forms

Module ModEinf
    ''' <summary>
    ''' Startet den Mailclient des users und öffnet ein neues Mailfenster
    ''' </summary>
    ''' <param name="sRecipient">Die Email-Adresse des Empfängers.</param>
    ''' <param name="sSubject">Der Betreff der Mail.</param>
    ''' <param name="sBody">Der Text für den Body der Mail.</param>
    ''' <remarks>Unter Options-Explicit geht es NICHT weiteres keine Projekt - Referenz auf Systems.Web notwendig</remarks>
    Public Sub NeueNachricht(sRecipient As String, _
                             Optional ByVal sSubject As String = "", _
                             Optional ByVal sBody As String = "")
        Dim sAllParam As String = ""

        ' Subject and body are percent-encoded (a line break as %0D%0A); the recipient goes into
        ' the URI as it is.
        If sSubject.Length > 0 Then AddMailParam(sAllParam, "subject=" & Uri.EscapeDataString(sSubject))
        If sBody.Length > 0 Then AddMailParam(sAllParam, "body=" & Uri.EscapeDataString(sBody))

        Process.Start("mailto: " & sRecipient & sAllParam)
    End Sub

    ''' <summary>
    ''' The first parameter opens the query with ? and later ones are joined with &amp;, so subject
    ''' A and body B give ?subject=A&amp;body=B.
    ''' </summary>
    Public Sub AddMailParam(ByRef sAllParam As String, sParam As String)
        If sAllParam = String.Empty Then
            sAllParam = "?" & sParam
        Else
            sAllParam = sAllParam & "&" & sParam
        End If
    End Sub
    Public Sub WriteAndOpenInNotepad(ByVal pContent As String)
        ' The extension is appended to the temp name, so tmp1A2B.tmp becomes tmp1A2B.tmp.txt, and
        ' the empty .tmp file created by GetTempFileName remains.
        Dim p1FileName As String = Path.GetTempFileName & ".txt"

        File.WriteAllText(p1FileName, pContent, Encoding.Default)
        Process.Start("notepad.exe", p1FileName)
    End Sub
    Public Sub WriteInWordPad(ByVal pContent As String)
        Dim p1FileName As String = Path.GetTempFileName & ".rtf"

        File.WriteAllText(p1FileName, pContent, Encoding.Default)
        Process.Start("wordpad.exe", p1FileName)
    End Sub
    Public Sub WriteInWord(ByVal pContent As String)
        Dim p1FileName As String = Path.GetTempFileName & ".rtf"

        File.WriteAllText(p1FileName, pContent, Encoding.Default)
        Process.Start("winword.exe", p1FileName)
    End Sub
End Module
