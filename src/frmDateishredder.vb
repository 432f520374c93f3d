Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Runtime.InteropServices
Imports System.IO
Imports DevComponents.DotNetBar

Public Class frmDateishredder
    Dim ofd As New OpenFileDialog
    Dim I As Integer = 0

    Private Sub frmDateishredder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If My.Computer.FileSystem.FileExists(txtFilePath.Text) = True Then
            Dim CountMe As Integer = 0
            Try
                Do Until CountMe = 10
                    CountMe = CountMe + 1
                    Dim ByteArray() As Byte = IO.File.ReadAllBytes(txtFilePath.Text)
                    Dim whichOne As Integer = 0
                    Dim t As String = String.Empty
                    For Each B As Byte In ByteArray
                        If whichOne = 0 Then
                            B = "0"
                            whichOne = 1
                        ElseIf whichOne = 1 Then
                            B = "1"
                            whichOne = 0
                        End If
                        t = t & B
                    Next
                    Dim wr As New IO.StreamWriter(txtFilePath.Text)
                    wr.WriteLine(t)
                    wr.Close()
                Loop
                My.Computer.FileSystem.DeleteFile(txtFilePath.Text, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
            Catch ex As Exception
                MessageBox.Show("Error: " & ex.Message, "Error")
            End Try
        Else
            MessageBox.Show("Error: the file specified does not exist. Please check the file name and try again", "Error")
        End If

    End Sub

    ''' <summary>
    ''' Overwrites the file with zeros in place, then deletes it permanently, bypassing the recycle
    ''' bin. Returns False when the file is missing or a step throws, which the user is told; on
    ''' success the UI is restored later by Timer1.
    ''' </summary>
    Public Function KillFile(ByVal Filename As String) As Boolean
        Try
            If IO.File.Exists(Filename) Then
                Me.ButtonX1.Enabled = False
                Me.ProgressBarX1.Visible = True
                Me.Cursor = Cursors.WaitCursor

                ' 2048-byte zero buffer; a 5000-byte file gets writes of 2048, 2048 and 904 bytes.
                Dim bytNew(2047) As Byte
                Dim lngPos As Long
                Dim fi As New IO.FileInfo(Filename)

                Dim lngLen As Long = fi.Length

                ' OpenWrite does not truncate, so writing exactly lngLen bytes covers the old
                ' contents without changing the length. An empty file skips the loop and is only
                ' deleted.
                ' The stream is closed also when a write fails.
                Using tmpStream As IO.FileStream = fi.OpenWrite

                    While lngPos < lngLen
                        Dim lngWrite As Long = lngLen - lngPos
                        If lngWrite > bytNew.Length Then
                            lngWrite = bytNew.Length
                        End If

                        ' lngWrite never exceeds 2048 here, so CInt cannot overflow.
                        tmpStream.Write(bytNew, 0, CInt(lngWrite))

                        lngPos += lngWrite
                    End While

                    ' Pushes the buffered zeros out to the file before it is deleted.
                    tmpStream.Flush()
                End Using

                ' This overload deletes permanently without the shell's dialogs; the one with a UIOption
                ' looks for a folder in Mono's VB runtime and fails on every file.
                My.Computer.FileSystem.DeleteFile(Filename)
                Timer1.Start()
                Return True
            End If
        Catch ex As Exception
            ' Timer1 is never started on failure, so the UI is reset here instead.
            Me.ButtonX1.Enabled = True
            Me.ProgressBarX1.Visible = False
            Me.Cursor = Cursors.Default
            MessageBoxEx.Show(Me, "Die Datei konnte nicht vernichtet werden." & vbNewLine & vbNewLine & ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Me.KillFile(txtFilePath.Text)
    End Sub

    Private Sub txtFilePath_ButtonCustomClick(sender As Object, e As EventArgs) Handles txtFilePath.ButtonCustomClick
        ofd.Title = "Bitte wählen Sie eine zu löschende Datei aus"
        ofd.Filter = "Alle Dateien|*.*"

        If ofd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.txtFilePath.Text = ofd.FileName
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        I += 1
        ' With no Interval set, the timer ticks every 100 ms, so 20 ticks keep the progress bar up
        ' for about two seconds.
        If I = 20 Then
            Me.txtFilePath.Text = ""
            Me.ButtonX1.Enabled = True
            Me.ProgressBarX1.Visible = False
            Me.Cursor = Cursors.Default
            ToastNotification.ToastBackColor = Color.IndianRed
            ToastNotification.Show(Me, "Die Datei wurde erfolgreich vernichtet!", My.Resources.flamme, 5000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
            ' Reset so the next run waits the full 20 ticks again.
            I = 0
            Timer1.Stop()
        End If
    End Sub
End Class
