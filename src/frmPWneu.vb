Imports System.Windows.Forms

''' <summary>
''' Dialog for adding or editing one entry of the ListView on frmPWverwaltung. Its add button
''' appends TextBoxX2 as the item text and TextBoxX1 as a subitem, its edit button overwrites the
''' focused item, and the link fills TextBoxX2 with a generated password. It also stores a ListView
''' as lines of "#~~#"-separated fields, passed through KeyOn1 on save and KeyOff1 on load.
''' </summary>
Public Class frmPWneu

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Me.Close()
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        frmPWverwaltung.ListViewEx1.Items.Add(TextBoxX2.Text, 0).SubItems.Add(TextBoxX1.Text)
        Me.Close()
    End Sub

#Region "ListView - LoadSave"
    'Code for reading the list from a file, each field decrypted
    Function ListViewLoad(ByRef LstVw As ListView, ByVal Path As String)
        Dim intCs As Integer = LstVw.Columns.Count
        FileOpen(1, Path, OpenMode.Input)
        Dim LstItms As ListView.ListViewItemCollection = LstVw.Items
        Do Until EOF(1)
            Dim strItms() As String = Split(LineInput(1), "#~~#")
            ' Field 0 becomes the text, field 1 the second Add argument, and fields 2 to the
            ' column count become subitems. With two columns, "A#~~#A#~~#B#~~#" splits into four
            ' fields and the trailing empty one is unused.
            Dim nLsVw_itm As ListViewItem = LstItms.Add(KeyOff1(strItms(0)), KeyOff1(strItms(1)))
            For i As Integer = 2 To intCs
                nLsVw_itm.SubItems.Add(KeyOff1(strItms(i)))
            Next
        Loop
        LstItms = Nothing
        FileClose(1)
    End Function
    'Code for writing the list into a file, each field encrypted
    Function ListViewSave(ByRef LstVw As ListView, ByVal Path As String)
        Dim strAll As String = ""
        For i As Integer = 0 To LstVw.Items.Count - 1
            strAll = strAll & KeyOn1(LstVw.Items(i).Text) & "#~~#" 'adds each row
            ' SubItems(0) is the item text itself, so each line starts with the text twice.
            For a As Integer = 0 To LstVw.Items(i).SubItems.Count - 1
                strAll = strAll & KeyOn1(LstVw.Items(i).SubItems(a).Text) & "#~~#" 'adds each subitem
            Next
            strAll = strAll & vbCrLf 'seperate lines
        Next
        ' Deleting first makes the append write a fresh file.
        If System.IO.File.Exists(Path) = True Then System.IO.File.Delete(Path)
        'Write data to file.
        System.IO.File.AppendAllText(Path, strAll)
    End Function
#End Region

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        ' Needs a focused item; SubItems(0) is its text.
        frmPWverwaltung.ListViewEx1.FocusedItem.SubItems(0).Text = TextBoxX2.Text
        frmPWverwaltung.ListViewEx1.FocusedItem.SubItems(1).Text = TextBoxX1.Text
        Me.Close()
    End Sub

    Private Sub frmPWneu_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.TextBoxX2.Text = Password.Generate(10, True, True, True, True, "", "")
    End Sub
End Class
