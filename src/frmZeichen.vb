Imports DevComponents.DotNetBar

Partial Public Class frmZeichen
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    ''' <summary>
    ''' Dim at class level makes this field Private and not WithEvents, so unlike the designer's controls
    ''' it cannot be reached from other forms in the assembly and raises no events. It starts at 0
    ''' for every new instance of the form.
    ''' </summary>
    Dim Prozent As Integer

    ''' <summary>
    ''' The progress controls stay hidden until ButtonX1 starts the countdown.
    ''' </summary>
    Private Sub frmZeichen_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.LabelX2.Visible = False
        Me.lblProzent.Visible = False
        Me.ProgressBarX1.Visible = False

    End Sub


    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Me.Close()
    End Sub
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Me.LabelX2.Visible = True
        Me.lblProzent.Visible = True
        Me.ProgressBarX1.Visible = True
        Me.Timer1.Start()
        Application.DoEvents()
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Me.Prozent += 1
        Me.ProgressBarX1.Value += 1.45
        Me.lblProzent.Text = CStr(Me.Prozent) & "%"
        If Me.Prozent = 100 Then

            Me.LabelX2.Visible = False
            Me.lblProzent.Visible = False
            Me.ProgressBarX1.Visible = False
            Me.Timer1.Stop()
            ' Saved before Close so that reaching 100 keeps the settings; ButtonX2 closes without
            ' this save.
            My.Settings.Save()
            Me.Close()

        End If

    End Sub
End Class
