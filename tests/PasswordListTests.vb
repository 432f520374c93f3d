Imports System.IO

''' <summary>The password list (job 5): frmPWverwaltung with frmPWneu, pw2.dat and Form1's combos.</summary>
Public Class PasswordListTests

    ''' <summary>
    ''' pw2.dat sits next to the program's executable, and OpenList deletes it so that each test
    ''' starts from an empty list.
    ''' </summary>
    Private Shared ReadOnly DataFile As String = Path.Combine(Application.StartupPath, "pw2.dat")

    ''' <summary>Opens the list from Form1 with the given entries, through frmPWneu.</summary>
    Private Shared Function OpenList(ParamArray entries As String()()) As frmPWverwaltung
        ' Without this delete, entries left by an earlier test would load into the list and would
        ' also count toward the three-entry trial limit.
        File.Delete(DataFile)
        Ui.ClickItem(Forms.Form1.MetroToolbar1, "Passwörter")
        Dim list = Forms.frmPWverwaltung
        For Each entry In entries
            ' Each entry goes through the same Neu dialog a user fills in. Element 0 is the
            ' password and goes into TextBoxX2, and element 1 is the description and goes into
            ' TextBoxX1.
            Ui.ClickItem(list.MetroToolbar1, "Neu")
            Forms.frmPWneu.TextBoxX2.Text = entry(0)
            Forms.frmPWneu.TextBoxX1.Text = entry(1)
            ' ButtonX1 adds a new entry, while ButtonX3 saves an edit to an existing one.
            Forms.frmPWneu.ButtonX1.PerformClick()
        Next
        Return list
    End Function

    <Fact>
    Public Sub EntriesAreEditedKeptEncryptedAndOfferedInTheCombos()
        Ui.Run(Sub()
                   Dim list = OpenList({"alpha1", "Bank"}, {"beta2", "Mail"})
                   ' Bearbeiten and the other toolbar items act on the focused item. Item 0 is
                   ' "alpha1", because entries appear in the order they were added.
                   list.ListViewEx1.FocusedItem = list.ListViewEx1.Items(0)
                   Ui.ClickItem(list.MetroToolbar1, "Bearbeiten")
                   Assert.Equal("Bank", Forms.frmPWneu.TextBoxX1.Text)
                   Forms.frmPWneu.TextBoxX2.Text = "alpha9"
                   ' ButtonX3 stores the edit, so "alpha1" becomes "alpha9" and the description
                   ' "Bank" stays.
                   Forms.frmPWneu.ButtonX3.PerformClick()
                   ' All the checks below run after Close, so the list must have written pw2.dat
                   ' and refreshed Form1's combos by then.
                   list.Close()

                   Dim saved = File.ReadAllText(DataFile)
                   ' Neither the edited password nor the description may appear as plain text in
                   ' the saved file.
                   Assert.DoesNotContain("alpha9", saved)
                   Assert.DoesNotContain("Bank", saved)
                   For Each combo In {Forms.Form1.cmbPasswort, Forms.Form1.cmbPasswort2, Forms.Form1.cmbPasswort3}
                       ' Each of the three combos holds the passwords only, in list order, with
                       ' "alpha9" in place of "alpha1".
                       Assert.Equal({"alpha9", "beta2"}, combo.Items.Cast(Of String)())
                   Next

                   ' Reopening the list reads pw2.dat back, which shows the edit survives the
                   ' round trip through the encrypted file.
                   Ui.ClickItem(Forms.Form1.MetroToolbar1, "Passwörter")
                   list = Forms.frmPWverwaltung
                   Assert.Equal({"alpha9", "Bank"}, {list.ListViewEx1.Items(0).Text, list.ListViewEx1.Items(0).SubItems(1).Text})
                   list.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub UsePasswordFillsTheThreeCombos()
        Ui.Run(Sub()
                   Dim list = OpenList({"gamma3", "Arbeit"})
                   list.ListViewEx1.FocusedItem = list.ListViewEx1.Items(0)
                   ' Passwort verwenden disposes the list and copies the focused password into all
                   ' three combos of Form1.
                   Ui.ClickItem(list.MetroToolbar1, "Passwort verwenden")
                   Assert.True(list.IsDisposed)
                   Assert.Equal("gamma3", Forms.Form1.cmbPasswort.Text)
                   Assert.Equal("gamma3", Forms.Form1.cmbPasswort2.Text)
                   Assert.Equal("gamma3", Forms.Form1.cmbPasswort3.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub DeleteAsksFirst()
        Ui.Run(Sub()
                   Dim list = OpenList({"delta4", "Alt"})
                   list.ListViewEx1.FocusedItem = list.ListViewEx1.Items(0)
                   ' Answer arms a timer before the click, because the question it answers is
                   ' modal and blocks the click until it closes. No keeps the item and Yes removes
                   ' it.
                   Ui.Answer(DialogResult.No)
                   Ui.ClickItem(list.MetroToolbar1, "Löschen")
                   Assert.Equal(1, list.ListViewEx1.Items.Count)
                   Ui.Answer(DialogResult.Yes)
                   Ui.ClickItem(list.MetroToolbar1, "Löschen")
                   Assert.Equal(0, list.ListViewEx1.Items.Count)
                   list.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub TrialRefusesAFourthEntry()
        Ui.Run(Sub()
                   ' Three entries reach the trial limit. Closing frmShareware first means that
                   ' its Visible state afterwards shows whether the refusal reopened it.
                   Dim list = OpenList({"a1", "1"}, {"b2", "2"}, {"c3", "3"})
                   Forms.frmShareware.Close()
                   Dim refusal As String = ""
                   ' The title of the modal refusal box is captured so that it can be compared
                   ' after the click.
                   Ui.Answer(DialogResult.OK, Sub(window) refusal = window.Text)
                   Ui.ClickItem(list.MetroToolbar1, "Neu")
                   Assert.Equal("Eingeschränkte Testversion", refusal)
                   ' The refused fourth entry must not open a frmPWneu.
                   Assert.Empty(Application.OpenForms.OfType(Of frmPWneu)())
                   Assert.True(Forms.frmShareware.Visible)
                   list.Close()
               End Sub)
    End Sub
End Class
