Imports DevComponents.DotNetBar
Public Class frmPWverwaltung
    Private Sub ButtonItem1_Click(sender As Object, e As EventArgs) Handles ButtonItem1.Click
        ' The entry limit applies only once the list already holds three rows, and only when
        ' My.Settings.Lizenzcode differs from Liz, so a fourth entry is refused and Lizenzpruefung
        ' runs instead of opening the entry form.
        If ListViewEx1.Items.Count >= 3 Then
            If My.Settings.Lizenzcode <> Liz Then
                MessageBoxEx.Show(Me, "Bitte entschuldigen Sie, mehr als 3 Einträge können nur mit der Vollversion gespeichert werden.", "Eingeschränkte Testversion", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Lizenzpruefung()
                Exit Sub
            End If
        End If


        ' frmPWneu serves both adding and editing; showing ButtonX1 and hiding ButtonX3 selects
        ' the add path, the reverse of ButtonItem3_Click.
        frmPWneu.ButtonX1.Visible = True
        frmPWneu.ButtonX3.Visible = False


        frmPWneu.Show(Me)
    End Sub

    Private Sub frmPWverwaltung_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Without a saved file the list starts empty, since ListViewLoad would fail opening a
        ' missing path.
        If IO.File.Exists(Application.StartupPath & "\pw2.dat") Then
            ListViewLoad(ListViewEx1, Application.StartupPath & "\pw2.dat")
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds all three password combo boxes on Form1 from the first column of every row, so they
    ''' mirror the list exactly; it runs after each save on close.
    ''' </summary>
    Public Sub LoadCombo()
        Form1.cmbPasswort.Items.Clear()
        Form1.cmbPasswort2.Items.Clear()
        Form1.cmbPasswort3.Items.Clear()
        For x As Integer = 0 To ListViewEx1.Items.Count - 1
            Form1.cmbPasswort.Items.Add(ListViewEx1.Items.Item(x).SubItems(0).Text)
            Form1.cmbPasswort2.Items.Add(ListViewEx1.Items.Item(x).SubItems(0).Text)
            Form1.cmbPasswort3.Items.Add(ListViewEx1.Items.Item(x).SubItems(0).Text)
        Next
    End Sub

    Private Sub ButtonItem4_Click(sender As Object, e As EventArgs) Handles ButtonItem4.Click
        Try
            'AERO AUS
            MessageBoxEx.EnableGlass = False
            ' A missing selection leaves FocusedItem as Nothing, which throws here and is reported
            ' by the Catch below.
            If MessageBoxEx.Show("Wollen Sie das folgende Passwort wirklich löschen?" & vbNewLine & vbNewLine & ListViewEx1.FocusedItem.SubItems(0).Text + vbNewLine + ListViewEx1.FocusedItem.SubItems(1).Text & vbNewLine & vbNewLine & "Diese Aktion kann nicht rückgängig gemacht werden!", "Passwort löschen", MessageBoxButtons.YesNo, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1) = System.Windows.Forms.DialogResult.Yes Then
                ' The removal only changes the list; it reaches pw2.dat when the form closes.
                ListViewEx1.Items.Remove(ListViewEx1.FocusedItem)
            End If

        Catch ex As Exception
            MessageBoxEx.Show("Es ist kein Passwort zum Löschen vorhanden." & vbNewLine & vbNewLine & ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub frmPWverwaltung_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        ' Closing always writes the whole list back, replacing the file, and then refreshes the
        ' combo boxes.
        ListViewSave(ListViewEx1, Application.StartupPath & "\pw2.dat")
        LoadCombo()
    End Sub

    Private Sub ButtonItem2_Click(sender As Object, e As EventArgs) Handles ButtonItem2.Click
        Try
            ' With no selection FocusedItem is Nothing, so this throws and the Catch shows the
            ' selection hint instead of closing.
            Form1.cmbPasswort.Text = ListViewEx1.FocusedItem.SubItems(0).Text
            Form1.cmbPasswort2.Text = ListViewEx1.FocusedItem.SubItems(0).Text
            Form1.cmbPasswort3.Text = ListViewEx1.FocusedItem.SubItems(0).Text
            Me.Close()

        Catch ex As Exception
            MessageBoxEx.Show(Me, "Bitte wählen Sie ein Passwort aus,<br /> bevor Sie auf <b>Passwort verwenden</b> klicken.", "Fehlende Auswahl", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub
    ''' <summary>
    ''' Reads one row per line, fields split on "#~~#" and each passed through KeyOff1. The first
    ''' field is stored twice by ListViewSave, so str(0) and str(1) both go to Add. With two columns
    ''' a line "A#~~#A#~~#B#~~#" splits into A, A, B and an empty trailing field, and i runs only
    ''' from 2 to 2, adding B.
    ''' </summary>
    Function ListViewLoad(ByRef LstVw As ListView, ByVal Path As String)
        Dim itm As ListViewItem
        Dim str() As String
        Dim itmClmPntr As Integer

        itmClmPntr = LstVw.Columns.Count
        ' File number 1 is fixed, so this must be closed before another FileOpen uses that number.
        FileOpen(1, Path, OpenMode.Input)
        With LstVw.Items
            Do Until EOF(1)
                str = Split(LineInput(1), "#~~#")
                itm = .Add(KeyOff1(str(0)), KeyOff1(str(1)))
                For i As Integer = 2 To itmClmPntr
                    itm.SubItems.Add(KeyOff1(str(i)))
                Next
            Loop
        End With
        FileClose(1)
    End Function
    Function ListViewSave(ByRef LstVw As ListView, ByVal Path As String)
        Dim str As String
        str = ""
        For i As Integer = 0 To LstVw.Items.Count - 1
            ' SubItems(0) repeats Text, which makes the first value appear twice per line, as
            ' ListViewLoad expects.
            str += KeyOn1(LstVw.Items(i).Text) & "#~~#"
            For x As Integer = 0 To LstVw.Items(i).SubItems.Count - 1
                str += KeyOn1(LstVw.Items(i).SubItems(x).Text) & "#~~#"
            Next

            ' One row per line, matching LineInput in ListViewLoad.
            str += vbNewLine

        Next
        ' Deleting first makes AppendAllText overwrite rather than extend; an empty list leaves an
        ' empty file.
        If IO.File.Exists(Path) Then IO.File.Delete(Path)
        IO.File.AppendAllText(Path, str)
    End Function

    ''' <summary>
    ''' Double-clicking a row applies it to Form1 as ButtonItem2_Click does.
    ''' </summary>
    Private Sub ListViewEx1_DoubleClick(sender As Object, e As EventArgs) Handles ListViewEx1.DoubleClick
        Form1.cmbPasswort.Text = ListViewEx1.FocusedItem.SubItems(0).Text
        Form1.cmbPasswort2.Text = ListViewEx1.FocusedItem.SubItems(0).Text
        Form1.cmbPasswort3.Text = ListViewEx1.FocusedItem.SubItems(0).Text
        Me.Close()
    End Sub

    Private Sub ButtonItem3_Click(sender As Object, e As EventArgs) Handles ButtonItem3.Click
        Try
            ' Edit mode pre-fills TextBoxX2 with the first column and TextBoxX1 with the second.
            frmPWneu.TextBoxX2.Text = ListViewEx1.FocusedItem.SubItems(0).Text
            frmPWneu.TextBoxX1.Text = ListViewEx1.FocusedItem.SubItems(1).Text

            frmPWneu.ButtonX1.Visible = False
            frmPWneu.ButtonX3.Visible = True

            frmPWneu.Show()
        Catch ex As Exception
            MessageBoxEx.Show(Me, "Bitte wählen Sie ein Passwort zur<br />Bearbeitung aus.", "Fehlende Auswahl", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub
End Class
