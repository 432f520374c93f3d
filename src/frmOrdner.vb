' Lets the user pick a folder and toggles a suffix on its name. Protecting appends the first
' suffix from a fixed list, and either button strips a suffix that is already there. The list is
' filled when the form loads, so both click handlers rely on Load having run first. Each handler
' stores its suffix in the public status field, shows the path in its text box, steps the progress
' bar with one-second pauses on the UI thread, and resets the bar to zero at the end.
Imports DevComponents.DotNetBar
Public Class frmOrdner
    Public status As String
    ''' <summary>
    ''' Holds six suffixes, indexes 0 to 5. Each begins with ".{", which is what the handlers search
    ''' for.
    ''' </summary>
    Private arr(5) As String
    Private Sub frmOrdner_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        status = ""
        arr(0) = ".{2559a1f2-21d7-11d4-bdaf-00c04f60b9f0}"
        arr(1) = ".{21EC2020-3AEA-1069-A2DD-08002B30309D}"
        arr(2) = ".{2559a1f4-21d7-11d4-bdaf-00c04f60b9f0}"
        arr(3) = ".{645FF040-5081-101B-9F08-00AA002F954E}"
        arr(4) = ".{2559a1f1-21d7-11d4-bdaf-00c04f60b9f0}"
        arr(5) = ".{7007ACC7-3202-11D1-AAD2-00805FC1270E}"
    End Sub
    ''' <summary>
    ''' Returns stat cut from its last "." whenever any suffix in arr occurs in it, and otherwise
    ''' returns it unchanged. For status = arr(0), the match and the cut both start at index 0, so
    ''' the value comes back as it was.
    ''' </summary>
    Private Function getstatus(stat As String) As String
        For i As Integer = 0 To 5
            If stat.LastIndexOf(arr(i)) <> -1 Then
                stat = stat.Substring(stat.LastIndexOf("."))
            End If
        Next
        getstatus = stat
    End Function

    Private Sub ButtonX5_Click(sender As Object, e As EventArgs) Handles ButtonX5.Click
        'Ordner schützen
        status = arr(0)
        With FolderBrowserDialog1
            .ShowNewFolderButton = True
            .Description = "Wählen Sie einen Ordner aus, den Sie schützen möchten."
        End With
        ' On Cancel, or for a drive root, which has no parent and cannot be renamed, nothing is
        ' renamed and only the progress bar is reset.
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK AndAlso New System.IO.DirectoryInfo(FolderBrowserDialog1.SelectedPath).Parent IsNot Nothing Then
            Dim folder As New System.IO.DirectoryInfo(FolderBrowserDialog1.SelectedPath)
            ProgressBarX1.Value = 40
            Threading.Thread.Sleep(1000)
            ' The search for ".{" covers the whole path, parent folders included.
            If FolderBrowserDialog1.SelectedPath.LastIndexOf(".{") = -1 Then
                ' A parent that is the drive root already ends in a backslash. C:\Data has parent
                ' C:\ and becomes C:\Data plus the suffix. D:\x\Data gets D:\x & "\" & Data.
                If Not folder.Root.FullName.Equals(folder.Parent.FullName) Then
                    folder.MoveTo(folder.Parent.FullName & "\" & folder.Name & status)
                Else
                    folder.MoveTo(folder.Parent.FullName & folder.Name & status)
                End If

                ' Shows the path as selected, without the suffix just added.
                txtBrowse.Text = FolderBrowserDialog1.SelectedPath
                ProgressBarX1.Value = 75
                Threading.Thread.Sleep(1000)
                ProgressBarX1.Value = 100
                ToastNotification.ToastBackColor = Color.IndianRed
                ToastNotification.Show(Me, "Ordner erfolgreich gesichert!" & vbNewLine & vbNewLine & "Der Ordner wird nun als Schloss-Symbol angezeigt.", My.Resources.schloss_zu, 5000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
            Else
                status = getstatus(status)
                ' Cuts at the last ".", so C:\Data.{...} becomes C:\Data. No toast is shown on
                ' this branch.
                folder.MoveTo(FolderBrowserDialog1.SelectedPath.Substring(0, FolderBrowserDialog1.SelectedPath.LastIndexOf(".")))
                txtBrowse.Text = FolderBrowserDialog1.SelectedPath.Substring(0, FolderBrowserDialog1.SelectedPath.LastIndexOf("."))
            End If
        End If
        ProgressBarX1.Value = 0
    End Sub

    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        'Ordner freigeben
        status = arr(1)
        With FolderBrowserDialog1
            .ShowNewFolderButton = False
            .Description = "Wählen Sie einen geschützten Ordner aus. Ein geschützter Ordner wird als Schloss-Symbol angezeigt."
        End With
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK AndAlso New System.IO.DirectoryInfo(FolderBrowserDialog1.SelectedPath).Parent IsNot Nothing Then
            Dim nfolder As New System.IO.DirectoryInfo(FolderBrowserDialog1.SelectedPath)
            ProgressBarX1.Value = 40
            Threading.Thread.Sleep(1000)
            ProgressBarX1.Value = 100
            ' An ordinary folder is already released, so it keeps its name.
            If FolderBrowserDialog1.SelectedPath.LastIndexOf(".{") = -1 Then
                txtUnBrowse.Text = FolderBrowserDialog1.SelectedPath
                ProgressBarX1.Value = 75
                Threading.Thread.Sleep(1000)
                ProgressBarX1.Value = 100
                ToastNotification.ToastBackColor = Color.IndianRed
                ToastNotification.Show(Me, "Ordner erfolgreich freigegeben !" & vbNewLine & vbNewLine & "Der Ordner wird nun wieder als normales Ordner-Symbol angezeigt.", My.Resources.schloss_auf, 5000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
            Else
                status = getstatus(status)
                nfolder.MoveTo(FolderBrowserDialog1.SelectedPath.Substring(0, FolderBrowserDialog1.SelectedPath.LastIndexOf(".")))
                txtUnBrowse.Text = FolderBrowserDialog1.SelectedPath.Substring(0, FolderBrowserDialog1.SelectedPath.LastIndexOf("."))
            End If
        End If
        ProgressBarX1.Value = 0
    End Sub
End Class
