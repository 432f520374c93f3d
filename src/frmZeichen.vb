<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZeichen
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Zeichen2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Any code that raises ProgressBarX1 should keep lblProzent in step, because the two controls
    ''' are separate and nothing in this declaration links the label text to the bar value.
    ''' </summary>
    Friend WithEvents ProgressBarX1 As DevComponents.DotNetBar.Controls.ProgressBarX
    ''' <summary>
    ''' Timer1 is a Windows Forms timer, so its Tick event runs on the UI thread and may update
    ''' ProgressBarX1 and lblProzent directly without Invoke. Ticks are only raised while the
    ''' message loop is free, so long work on the UI thread delays or merges them and the progress
    ''' display lags accordingly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblProzent As DevComponents.DotNetBar.LabelX

    ''' <summary>
    ''' Dim at class level makes this field Private and not WithEvents, so unlike the controls above
    ''' it cannot be reached from other forms in the assembly and raises no events. It starts at 0
    ''' for every new instance of the form.
    ''' </summary>
    Dim Cool As Integer
End Class
