<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZeichen
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ReflectionLabel6 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.Zeichen1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.Zeichen3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX18 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX24 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX26 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX27 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX28 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX29 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX30 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX31 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX32 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX33 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX34 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX35 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX36 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX41 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX42 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX43 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Zeichen4 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX46 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX47 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX48 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX49 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX50 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX51 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX52 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX53 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX54 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX55 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX56 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX57 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX58 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX59 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX60 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX61 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX62 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX63 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX64 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX65 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX4 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX5 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX6 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX7 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX8 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX9 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX10 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX11 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX13 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX14 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX15 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX16 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX17 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX19 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX20 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX21 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX22 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX23 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX25 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX37 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX38 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX39 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX40 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX66 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX67 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX68 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX69 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX70 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX34 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX35 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX36 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX37 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX42 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX43 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX44 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX45 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX46 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX47 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX48 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX49 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX50 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX51 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX52 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX53 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX54 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX55 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX56 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX57 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX58 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX59 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX60 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX61 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX62 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX63 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX64 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX65 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX66 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX38 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX39 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX40 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX41 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX67 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX68 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX69 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX70 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX71 = New DevComponents.DotNetBar.LabelX()
        Me.Zeichen2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ProgressBarX1 = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblProzent = New DevComponents.DotNetBar.LabelX()
        Me.SuspendLayout()
        '
        'ReflectionLabel6
        '
        Me.ReflectionLabel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.ReflectionLabel6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel6.ForeColor = System.Drawing.Color.Black
        Me.ReflectionLabel6.Location = New System.Drawing.Point(12, 12)
        Me.ReflectionLabel6.Name = "ReflectionLabel6"
        Me.ReflectionLabel6.Size = New System.Drawing.Size(323, 37)
        Me.ReflectionLabel6.TabIndex = 200
        Me.ReflectionLabel6.Text = "<b><font size=""+6"">Zu ersetzende <font color=""#B02B2C"">Zeichen festlegen</font></f" & _
    "ont></b>"
        '
        'LabelX26
        '
        Me.LabelX26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.ForeColor = System.Drawing.Color.Black
        Me.LabelX26.Location = New System.Drawing.Point(12, 65)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(917, 29)
        Me.LabelX26.TabIndex = 210
        Me.LabelX26.Text = "Hier können Sie Buchstaben und Zahlen durch von Ihnen frei gewählte Ersatzzeichen" & _
    " ersetzen. Bitte achten Sie auf Doppelbelegungen."
        Me.LabelX26.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX26.WordWrap = True
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.ForeColor = System.Drawing.Color.Black
        Me.LabelX1.Location = New System.Drawing.Point(12, 106)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(25, 20)
        Me.LabelX1.TabIndex = 57
        Me.LabelX1.Text = "A ="
        Me.LabelX1.WordWrap = True
        '
        'Zeichen1
        '
        Me.Zeichen1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Zeichen1.Border.Class = "TextBoxBorder"
        Me.Zeichen1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Zeichen1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_A", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Zeichen1.DisabledBackColor = System.Drawing.Color.White
        Me.Zeichen1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zeichen1.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.Zeichen1, True)
        Me.Zeichen1.Location = New System.Drawing.Point(43, 106)
        Me.Zeichen1.MaxLength = 1
        Me.Zeichen1.Name = "Zeichen1"
        Me.Zeichen1.PreventEnterBeep = True
        Me.Zeichen1.Size = New System.Drawing.Size(22, 20)
        Me.Zeichen1.TabIndex = 0
        Me.Zeichen1.Text = My.MySettings.Default.Z_A
        Me.Zeichen1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Highlighter1
        '
        Me.Highlighter1.ContainerControl = Me
        Me.Highlighter1.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        Me.Highlighter1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'Zeichen3
        '
        Me.Zeichen3.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Zeichen3.Border.Class = "TextBoxBorder"
        Me.Zeichen3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Zeichen3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_B", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Zeichen3.DisabledBackColor = System.Drawing.Color.White
        Me.Zeichen3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zeichen3.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.Zeichen3, True)
        Me.Zeichen3.Location = New System.Drawing.Point(132, 105)
        Me.Zeichen3.MaxLength = 1
        Me.Zeichen3.Name = "Zeichen3"
        Me.Zeichen3.PreventEnterBeep = True
        Me.Zeichen3.Size = New System.Drawing.Size(22, 20)
        Me.Zeichen3.TabIndex = 2
        Me.Zeichen3.Text = My.MySettings.Default.Z_B
        Me.Zeichen3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX18
        '
        Me.TextBoxX18.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX18.Border.Class = "TextBoxBorder"
        Me.TextBoxX18.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX18.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_C", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX18.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX18.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX18, True)
        Me.TextBoxX18.Location = New System.Drawing.Point(227, 104)
        Me.TextBoxX18.MaxLength = 1
        Me.TextBoxX18.Name = "TextBoxX18"
        Me.TextBoxX18.PreventEnterBeep = True
        Me.TextBoxX18.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX18.TabIndex = 4
        Me.TextBoxX18.Text = My.MySettings.Default.Z_C
        Me.TextBoxX18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX24
        '
        Me.TextBoxX24.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX24.Border.Class = "TextBoxBorder"
        Me.TextBoxX24.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX24.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_D", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX24.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX24.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX24, True)
        Me.TextBoxX24.Location = New System.Drawing.Point(327, 103)
        Me.TextBoxX24.MaxLength = 1
        Me.TextBoxX24.Name = "TextBoxX24"
        Me.TextBoxX24.PreventEnterBeep = True
        Me.TextBoxX24.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX24.TabIndex = 6
        Me.TextBoxX24.Text = My.MySettings.Default.Z_D
        Me.TextBoxX24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX26
        '
        Me.TextBoxX26.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX26.Border.Class = "TextBoxBorder"
        Me.TextBoxX26.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX26.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_E", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX26.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX26.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX26, True)
        Me.TextBoxX26.Location = New System.Drawing.Point(425, 102)
        Me.TextBoxX26.MaxLength = 1
        Me.TextBoxX26.Name = "TextBoxX26"
        Me.TextBoxX26.PreventEnterBeep = True
        Me.TextBoxX26.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX26.TabIndex = 8
        Me.TextBoxX26.Text = My.MySettings.Default.Z_E
        Me.TextBoxX26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX27
        '
        Me.TextBoxX27.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX27.Border.Class = "TextBoxBorder"
        Me.TextBoxX27.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX27.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_0", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX27.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX27.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX27, True)
        Me.TextBoxX27.Location = New System.Drawing.Point(907, 310)
        Me.TextBoxX27.MaxLength = 1
        Me.TextBoxX27.Name = "TextBoxX27"
        Me.TextBoxX27.PreventEnterBeep = True
        Me.TextBoxX27.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX27.TabIndex = 68
        Me.TextBoxX27.Text = My.MySettings.Default.Z_0
        Me.TextBoxX27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX28
        '
        Me.TextBoxX28.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX28.Border.Class = "TextBoxBorder"
        Me.TextBoxX28.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX28.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX28.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX28.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX28, True)
        Me.TextBoxX28.Location = New System.Drawing.Point(425, 313)
        Me.TextBoxX28.MaxLength = 1
        Me.TextBoxX28.Name = "TextBoxX28"
        Me.TextBoxX28.PreventEnterBeep = True
        Me.TextBoxX28.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX28.TabIndex = 63
        Me.TextBoxX28.Text = My.MySettings.Default.Z_5
        Me.TextBoxX28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX29
        '
        Me.TextBoxX29.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX29.Border.Class = "TextBoxBorder"
        Me.TextBoxX29.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX29.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX29.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX29.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX29, True)
        Me.TextBoxX29.Location = New System.Drawing.Point(809, 311)
        Me.TextBoxX29.MaxLength = 1
        Me.TextBoxX29.Name = "TextBoxX29"
        Me.TextBoxX29.PreventEnterBeep = True
        Me.TextBoxX29.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX29.TabIndex = 67
        Me.TextBoxX29.Text = My.MySettings.Default.Z_9
        Me.TextBoxX29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX30
        '
        Me.TextBoxX30.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX30.Border.Class = "TextBoxBorder"
        Me.TextBoxX30.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX30.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX30.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX30.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX30, True)
        Me.TextBoxX30.Location = New System.Drawing.Point(327, 314)
        Me.TextBoxX30.MaxLength = 1
        Me.TextBoxX30.Name = "TextBoxX30"
        Me.TextBoxX30.PreventEnterBeep = True
        Me.TextBoxX30.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX30.TabIndex = 62
        Me.TextBoxX30.Text = My.MySettings.Default.Z_4
        Me.TextBoxX30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX31
        '
        Me.TextBoxX31.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX31.Border.Class = "TextBoxBorder"
        Me.TextBoxX31.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX31.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX31.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX31.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX31, True)
        Me.TextBoxX31.Location = New System.Drawing.Point(709, 312)
        Me.TextBoxX31.MaxLength = 1
        Me.TextBoxX31.Name = "TextBoxX31"
        Me.TextBoxX31.PreventEnterBeep = True
        Me.TextBoxX31.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX31.TabIndex = 66
        Me.TextBoxX31.Text = My.MySettings.Default.Z_8
        Me.TextBoxX31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX32
        '
        Me.TextBoxX32.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX32.Border.Class = "TextBoxBorder"
        Me.TextBoxX32.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX32.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX32.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX32.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX32, True)
        Me.TextBoxX32.Location = New System.Drawing.Point(227, 315)
        Me.TextBoxX32.MaxLength = 1
        Me.TextBoxX32.Name = "TextBoxX32"
        Me.TextBoxX32.PreventEnterBeep = True
        Me.TextBoxX32.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX32.TabIndex = 61
        Me.TextBoxX32.Text = My.MySettings.Default.Z_3
        Me.TextBoxX32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX33
        '
        Me.TextBoxX33.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX33.Border.Class = "TextBoxBorder"
        Me.TextBoxX33.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX33.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX33.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX33.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX33, True)
        Me.TextBoxX33.Location = New System.Drawing.Point(614, 313)
        Me.TextBoxX33.MaxLength = 1
        Me.TextBoxX33.Name = "TextBoxX33"
        Me.TextBoxX33.PreventEnterBeep = True
        Me.TextBoxX33.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX33.TabIndex = 65
        Me.TextBoxX33.Text = My.MySettings.Default.Z_7
        Me.TextBoxX33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX34
        '
        Me.TextBoxX34.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX34.Border.Class = "TextBoxBorder"
        Me.TextBoxX34.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX34.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX34.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX34.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX34, True)
        Me.TextBoxX34.Location = New System.Drawing.Point(132, 316)
        Me.TextBoxX34.MaxLength = 1
        Me.TextBoxX34.Name = "TextBoxX34"
        Me.TextBoxX34.PreventEnterBeep = True
        Me.TextBoxX34.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX34.TabIndex = 60
        Me.TextBoxX34.Text = My.MySettings.Default.Z_2
        Me.TextBoxX34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX35
        '
        Me.TextBoxX35.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX35.Border.Class = "TextBoxBorder"
        Me.TextBoxX35.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX35.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX35.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX35.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX35, True)
        Me.TextBoxX35.Location = New System.Drawing.Point(525, 314)
        Me.TextBoxX35.MaxLength = 1
        Me.TextBoxX35.Name = "TextBoxX35"
        Me.TextBoxX35.PreventEnterBeep = True
        Me.TextBoxX35.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX35.TabIndex = 64
        Me.TextBoxX35.Text = My.MySettings.Default.Z_6
        Me.TextBoxX35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX36
        '
        Me.TextBoxX36.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX36.Border.Class = "TextBoxBorder"
        Me.TextBoxX36.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX36.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX36.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX36.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX36, True)
        Me.TextBoxX36.Location = New System.Drawing.Point(43, 317)
        Me.TextBoxX36.MaxLength = 1
        Me.TextBoxX36.Name = "TextBoxX36"
        Me.TextBoxX36.PreventEnterBeep = True
        Me.TextBoxX36.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX36.TabIndex = 59
        Me.TextBoxX36.Text = My.MySettings.Default.Z_1
        Me.TextBoxX36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX41
        '
        Me.TextBoxX41.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX41.Border.Class = "TextBoxBorder"
        Me.TextBoxX41.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX41.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_ek", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX41.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX41.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX41, True)
        Me.TextBoxX41.Location = New System.Drawing.Point(425, 128)
        Me.TextBoxX41.MaxLength = 1
        Me.TextBoxX41.Name = "TextBoxX41"
        Me.TextBoxX41.PreventEnterBeep = True
        Me.TextBoxX41.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX41.TabIndex = 9
        Me.TextBoxX41.Text = My.MySettings.Default.Z_ek
        Me.TextBoxX41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX42
        '
        Me.TextBoxX42.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX42.Border.Class = "TextBoxBorder"
        Me.TextBoxX42.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX42.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_Dk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX42.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX42.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX42, True)
        Me.TextBoxX42.Location = New System.Drawing.Point(327, 129)
        Me.TextBoxX42.MaxLength = 1
        Me.TextBoxX42.Name = "TextBoxX42"
        Me.TextBoxX42.PreventEnterBeep = True
        Me.TextBoxX42.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX42.TabIndex = 7
        Me.TextBoxX42.Text = My.MySettings.Default.Z_Dk
        Me.TextBoxX42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX43
        '
        Me.TextBoxX43.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX43.Border.Class = "TextBoxBorder"
        Me.TextBoxX43.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX43.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_ck", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX43.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX43.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX43, True)
        Me.TextBoxX43.Location = New System.Drawing.Point(227, 130)
        Me.TextBoxX43.MaxLength = 1
        Me.TextBoxX43.Name = "TextBoxX43"
        Me.TextBoxX43.PreventEnterBeep = True
        Me.TextBoxX43.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX43.TabIndex = 5
        Me.TextBoxX43.Text = My.MySettings.Default.Z_ck
        Me.TextBoxX43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Zeichen4
        '
        Me.Zeichen4.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Zeichen4.Border.Class = "TextBoxBorder"
        Me.Zeichen4.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Zeichen4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_bk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Zeichen4.DisabledBackColor = System.Drawing.Color.White
        Me.Zeichen4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zeichen4.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.Zeichen4, True)
        Me.Zeichen4.Location = New System.Drawing.Point(132, 131)
        Me.Zeichen4.MaxLength = 1
        Me.Zeichen4.Name = "Zeichen4"
        Me.Zeichen4.PreventEnterBeep = True
        Me.Zeichen4.Size = New System.Drawing.Size(22, 20)
        Me.Zeichen4.TabIndex = 3
        Me.Zeichen4.Text = My.MySettings.Default.Z_bk
        Me.Zeichen4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX46
        '
        Me.TextBoxX46.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX46.Border.Class = "TextBoxBorder"
        Me.TextBoxX46.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX46.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_ok", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX46.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX46.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX46, True)
        Me.TextBoxX46.Location = New System.Drawing.Point(425, 194)
        Me.TextBoxX46.MaxLength = 1
        Me.TextBoxX46.Name = "TextBoxX46"
        Me.TextBoxX46.PreventEnterBeep = True
        Me.TextBoxX46.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX46.TabIndex = 29
        Me.TextBoxX46.Text = My.MySettings.Default.Z_ok
        Me.TextBoxX46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX47
        '
        Me.TextBoxX47.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX47.Border.Class = "TextBoxBorder"
        Me.TextBoxX47.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX47.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_nk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX47.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX47.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX47, True)
        Me.TextBoxX47.Location = New System.Drawing.Point(327, 195)
        Me.TextBoxX47.MaxLength = 1
        Me.TextBoxX47.Name = "TextBoxX47"
        Me.TextBoxX47.PreventEnterBeep = True
        Me.TextBoxX47.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX47.TabIndex = 27
        Me.TextBoxX47.Text = My.MySettings.Default.Z_nk
        Me.TextBoxX47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX48
        '
        Me.TextBoxX48.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX48.Border.Class = "TextBoxBorder"
        Me.TextBoxX48.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX48.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_mk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX48.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX48.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX48, True)
        Me.TextBoxX48.Location = New System.Drawing.Point(227, 196)
        Me.TextBoxX48.MaxLength = 1
        Me.TextBoxX48.Name = "TextBoxX48"
        Me.TextBoxX48.PreventEnterBeep = True
        Me.TextBoxX48.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX48.TabIndex = 25
        Me.TextBoxX48.Text = My.MySettings.Default.Z_mk
        Me.TextBoxX48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX49
        '
        Me.TextBoxX49.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX49.Border.Class = "TextBoxBorder"
        Me.TextBoxX49.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX49.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_lk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX49.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX49.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX49, True)
        Me.TextBoxX49.Location = New System.Drawing.Point(132, 197)
        Me.TextBoxX49.MaxLength = 1
        Me.TextBoxX49.Name = "TextBoxX49"
        Me.TextBoxX49.PreventEnterBeep = True
        Me.TextBoxX49.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX49.TabIndex = 23
        Me.TextBoxX49.Text = My.MySettings.Default.Z_lk
        Me.TextBoxX49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX50
        '
        Me.TextBoxX50.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX50.Border.Class = "TextBoxBorder"
        Me.TextBoxX50.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX50.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_kk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX50.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX50.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX50, True)
        Me.TextBoxX50.Location = New System.Drawing.Point(43, 198)
        Me.TextBoxX50.MaxLength = 1
        Me.TextBoxX50.Name = "TextBoxX50"
        Me.TextBoxX50.PreventEnterBeep = True
        Me.TextBoxX50.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX50.TabIndex = 21
        Me.TextBoxX50.Text = My.MySettings.Default.Z_kk
        Me.TextBoxX50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX51
        '
        Me.TextBoxX51.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX51.Border.Class = "TextBoxBorder"
        Me.TextBoxX51.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX51.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_O", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX51.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX51.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX51, True)
        Me.TextBoxX51.Location = New System.Drawing.Point(425, 168)
        Me.TextBoxX51.MaxLength = 1
        Me.TextBoxX51.Name = "TextBoxX51"
        Me.TextBoxX51.PreventEnterBeep = True
        Me.TextBoxX51.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX51.TabIndex = 28
        Me.TextBoxX51.Text = My.MySettings.Default.Z_O
        Me.TextBoxX51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX52
        '
        Me.TextBoxX52.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX52.Border.Class = "TextBoxBorder"
        Me.TextBoxX52.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX52.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_N", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX52.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX52.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX52, True)
        Me.TextBoxX52.Location = New System.Drawing.Point(327, 169)
        Me.TextBoxX52.MaxLength = 1
        Me.TextBoxX52.Name = "TextBoxX52"
        Me.TextBoxX52.PreventEnterBeep = True
        Me.TextBoxX52.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX52.TabIndex = 26
        Me.TextBoxX52.Text = My.MySettings.Default.Z_N
        Me.TextBoxX52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX53
        '
        Me.TextBoxX53.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX53.Border.Class = "TextBoxBorder"
        Me.TextBoxX53.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX53.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_M", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX53.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX53.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX53, True)
        Me.TextBoxX53.Location = New System.Drawing.Point(227, 170)
        Me.TextBoxX53.MaxLength = 1
        Me.TextBoxX53.Name = "TextBoxX53"
        Me.TextBoxX53.PreventEnterBeep = True
        Me.TextBoxX53.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX53.TabIndex = 24
        Me.TextBoxX53.Text = My.MySettings.Default.Z_M
        Me.TextBoxX53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX54
        '
        Me.TextBoxX54.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX54.Border.Class = "TextBoxBorder"
        Me.TextBoxX54.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX54.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_L", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX54.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX54.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX54, True)
        Me.TextBoxX54.Location = New System.Drawing.Point(132, 171)
        Me.TextBoxX54.MaxLength = 1
        Me.TextBoxX54.Name = "TextBoxX54"
        Me.TextBoxX54.PreventEnterBeep = True
        Me.TextBoxX54.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX54.TabIndex = 22
        Me.TextBoxX54.Text = My.MySettings.Default.Z_L
        Me.TextBoxX54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX55
        '
        Me.TextBoxX55.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX55.Border.Class = "TextBoxBorder"
        Me.TextBoxX55.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX55.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_K", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX55.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX55.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX55, True)
        Me.TextBoxX55.Location = New System.Drawing.Point(43, 172)
        Me.TextBoxX55.MaxLength = 1
        Me.TextBoxX55.Name = "TextBoxX55"
        Me.TextBoxX55.PreventEnterBeep = True
        Me.TextBoxX55.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX55.TabIndex = 20
        Me.TextBoxX55.Text = My.MySettings.Default.Z_K
        Me.TextBoxX55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX56
        '
        Me.TextBoxX56.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX56.Border.Class = "TextBoxBorder"
        Me.TextBoxX56.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX56.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_yk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX56.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX56.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX56, True)
        Me.TextBoxX56.Location = New System.Drawing.Point(425, 258)
        Me.TextBoxX56.MaxLength = 1
        Me.TextBoxX56.Name = "TextBoxX56"
        Me.TextBoxX56.PreventEnterBeep = True
        Me.TextBoxX56.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX56.TabIndex = 49
        Me.TextBoxX56.Text = My.MySettings.Default.Z_yk
        Me.TextBoxX56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX57
        '
        Me.TextBoxX57.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX57.Border.Class = "TextBoxBorder"
        Me.TextBoxX57.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX57.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_xk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX57.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX57.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX57, True)
        Me.TextBoxX57.Location = New System.Drawing.Point(327, 259)
        Me.TextBoxX57.MaxLength = 1
        Me.TextBoxX57.Name = "TextBoxX57"
        Me.TextBoxX57.PreventEnterBeep = True
        Me.TextBoxX57.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX57.TabIndex = 47
        Me.TextBoxX57.Text = My.MySettings.Default.Z_xk
        Me.TextBoxX57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX58
        '
        Me.TextBoxX58.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX58.Border.Class = "TextBoxBorder"
        Me.TextBoxX58.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX58.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_wk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX58.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX58.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX58, True)
        Me.TextBoxX58.Location = New System.Drawing.Point(227, 260)
        Me.TextBoxX58.MaxLength = 1
        Me.TextBoxX58.Name = "TextBoxX58"
        Me.TextBoxX58.PreventEnterBeep = True
        Me.TextBoxX58.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX58.TabIndex = 45
        Me.TextBoxX58.Text = My.MySettings.Default.Z_wk
        Me.TextBoxX58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX59
        '
        Me.TextBoxX59.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX59.Border.Class = "TextBoxBorder"
        Me.TextBoxX59.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX59.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_vk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX59.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX59.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX59, True)
        Me.TextBoxX59.Location = New System.Drawing.Point(132, 261)
        Me.TextBoxX59.MaxLength = 1
        Me.TextBoxX59.Name = "TextBoxX59"
        Me.TextBoxX59.PreventEnterBeep = True
        Me.TextBoxX59.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX59.TabIndex = 43
        Me.TextBoxX59.Text = My.MySettings.Default.Z_vk
        Me.TextBoxX59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX60
        '
        Me.TextBoxX60.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX60.Border.Class = "TextBoxBorder"
        Me.TextBoxX60.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX60.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_uk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX60.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX60.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX60, True)
        Me.TextBoxX60.Location = New System.Drawing.Point(43, 262)
        Me.TextBoxX60.MaxLength = 1
        Me.TextBoxX60.Name = "TextBoxX60"
        Me.TextBoxX60.PreventEnterBeep = True
        Me.TextBoxX60.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX60.TabIndex = 41
        Me.TextBoxX60.Text = My.MySettings.Default.Z_uk
        Me.TextBoxX60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX61
        '
        Me.TextBoxX61.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX61.Border.Class = "TextBoxBorder"
        Me.TextBoxX61.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX61.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_Y", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX61.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX61.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX61, True)
        Me.TextBoxX61.Location = New System.Drawing.Point(425, 232)
        Me.TextBoxX61.MaxLength = 1
        Me.TextBoxX61.Name = "TextBoxX61"
        Me.TextBoxX61.PreventEnterBeep = True
        Me.TextBoxX61.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX61.TabIndex = 48
        Me.TextBoxX61.Text = My.MySettings.Default.Z_Y
        Me.TextBoxX61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX62
        '
        Me.TextBoxX62.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX62.Border.Class = "TextBoxBorder"
        Me.TextBoxX62.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX62.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_X", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX62.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX62.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX62, True)
        Me.TextBoxX62.Location = New System.Drawing.Point(327, 233)
        Me.TextBoxX62.MaxLength = 1
        Me.TextBoxX62.Name = "TextBoxX62"
        Me.TextBoxX62.PreventEnterBeep = True
        Me.TextBoxX62.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX62.TabIndex = 46
        Me.TextBoxX62.Text = My.MySettings.Default.Z_X
        Me.TextBoxX62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX63
        '
        Me.TextBoxX63.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX63.Border.Class = "TextBoxBorder"
        Me.TextBoxX63.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX63.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_W", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX63.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX63.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX63, True)
        Me.TextBoxX63.Location = New System.Drawing.Point(227, 234)
        Me.TextBoxX63.MaxLength = 1
        Me.TextBoxX63.Name = "TextBoxX63"
        Me.TextBoxX63.PreventEnterBeep = True
        Me.TextBoxX63.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX63.TabIndex = 44
        Me.TextBoxX63.Text = My.MySettings.Default.Z_W
        Me.TextBoxX63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX64
        '
        Me.TextBoxX64.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX64.Border.Class = "TextBoxBorder"
        Me.TextBoxX64.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX64.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_V", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX64.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX64.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX64, True)
        Me.TextBoxX64.Location = New System.Drawing.Point(132, 235)
        Me.TextBoxX64.MaxLength = 1
        Me.TextBoxX64.Name = "TextBoxX64"
        Me.TextBoxX64.PreventEnterBeep = True
        Me.TextBoxX64.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX64.TabIndex = 42
        Me.TextBoxX64.Text = My.MySettings.Default.Z_V
        Me.TextBoxX64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX65
        '
        Me.TextBoxX65.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX65.Border.Class = "TextBoxBorder"
        Me.TextBoxX65.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX65.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_U", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX65.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX65.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX65, True)
        Me.TextBoxX65.Location = New System.Drawing.Point(43, 236)
        Me.TextBoxX65.MaxLength = 1
        Me.TextBoxX65.Name = "TextBoxX65"
        Me.TextBoxX65.PreventEnterBeep = True
        Me.TextBoxX65.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX65.TabIndex = 40
        Me.TextBoxX65.Text = My.MySettings.Default.Z_U
        Me.TextBoxX65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX3
        '
        Me.TextBoxX3.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX3.Border.Class = "TextBoxBorder"
        Me.TextBoxX3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_uek", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX3.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX3.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX3, True)
        Me.TextBoxX3.Location = New System.Drawing.Point(809, 254)
        Me.TextBoxX3.MaxLength = 1
        Me.TextBoxX3.Name = "TextBoxX3"
        Me.TextBoxX3.PreventEnterBeep = True
        Me.TextBoxX3.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX3.TabIndex = 57
        Me.TextBoxX3.Text = My.MySettings.Default.Z_uek
        Me.TextBoxX3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX4
        '
        Me.TextBoxX4.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX4.Border.Class = "TextBoxBorder"
        Me.TextBoxX4.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_oek", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX4.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX4.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX4, True)
        Me.TextBoxX4.Location = New System.Drawing.Point(709, 255)
        Me.TextBoxX4.MaxLength = 1
        Me.TextBoxX4.Name = "TextBoxX4"
        Me.TextBoxX4.PreventEnterBeep = True
        Me.TextBoxX4.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX4.TabIndex = 55
        Me.TextBoxX4.Text = My.MySettings.Default.Z_oek
        Me.TextBoxX4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX5
        '
        Me.TextBoxX5.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX5.Border.Class = "TextBoxBorder"
        Me.TextBoxX5.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_aek", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX5.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX5.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX5, True)
        Me.TextBoxX5.Location = New System.Drawing.Point(614, 256)
        Me.TextBoxX5.MaxLength = 1
        Me.TextBoxX5.Name = "TextBoxX5"
        Me.TextBoxX5.PreventEnterBeep = True
        Me.TextBoxX5.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX5.TabIndex = 53
        Me.TextBoxX5.Text = My.MySettings.Default.Z_aek
        Me.TextBoxX5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX6
        '
        Me.TextBoxX6.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX6.Border.Class = "TextBoxBorder"
        Me.TextBoxX6.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_zk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX6.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX6.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX6, True)
        Me.TextBoxX6.Location = New System.Drawing.Point(525, 257)
        Me.TextBoxX6.MaxLength = 1
        Me.TextBoxX6.Name = "TextBoxX6"
        Me.TextBoxX6.PreventEnterBeep = True
        Me.TextBoxX6.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX6.TabIndex = 51
        Me.TextBoxX6.Text = My.MySettings.Default.Z_zk
        Me.TextBoxX6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX7
        '
        Me.TextBoxX7.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX7.Border.Class = "TextBoxBorder"
        Me.TextBoxX7.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX7.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_SS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX7.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX7.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX7, True)
        Me.TextBoxX7.Location = New System.Drawing.Point(907, 227)
        Me.TextBoxX7.MaxLength = 1
        Me.TextBoxX7.Name = "TextBoxX7"
        Me.TextBoxX7.PreventEnterBeep = True
        Me.TextBoxX7.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX7.TabIndex = 58
        Me.TextBoxX7.Text = My.MySettings.Default.Z_SS
        Me.TextBoxX7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX8
        '
        Me.TextBoxX8.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX8.Border.Class = "TextBoxBorder"
        Me.TextBoxX8.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX8.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_UE", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX8.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX8.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX8, True)
        Me.TextBoxX8.Location = New System.Drawing.Point(809, 228)
        Me.TextBoxX8.MaxLength = 1
        Me.TextBoxX8.Name = "TextBoxX8"
        Me.TextBoxX8.PreventEnterBeep = True
        Me.TextBoxX8.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX8.TabIndex = 56
        Me.TextBoxX8.Text = My.MySettings.Default.Z_UE
        Me.TextBoxX8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX9
        '
        Me.TextBoxX9.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX9.Border.Class = "TextBoxBorder"
        Me.TextBoxX9.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX9.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_OE", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX9.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX9.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX9, True)
        Me.TextBoxX9.Location = New System.Drawing.Point(709, 229)
        Me.TextBoxX9.MaxLength = 1
        Me.TextBoxX9.Name = "TextBoxX9"
        Me.TextBoxX9.PreventEnterBeep = True
        Me.TextBoxX9.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX9.TabIndex = 54
        Me.TextBoxX9.Text = My.MySettings.Default.Z_OE
        Me.TextBoxX9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX10
        '
        Me.TextBoxX10.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX10.Border.Class = "TextBoxBorder"
        Me.TextBoxX10.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX10.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_AE", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX10.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX10.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX10, True)
        Me.TextBoxX10.Location = New System.Drawing.Point(614, 230)
        Me.TextBoxX10.MaxLength = 1
        Me.TextBoxX10.Name = "TextBoxX10"
        Me.TextBoxX10.PreventEnterBeep = True
        Me.TextBoxX10.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX10.TabIndex = 52
        Me.TextBoxX10.Text = My.MySettings.Default.Z_AE
        Me.TextBoxX10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX11
        '
        Me.TextBoxX11.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX11.Border.Class = "TextBoxBorder"
        Me.TextBoxX11.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX11.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_Z", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX11.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX11.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX11, True)
        Me.TextBoxX11.Location = New System.Drawing.Point(525, 231)
        Me.TextBoxX11.MaxLength = 1
        Me.TextBoxX11.Name = "TextBoxX11"
        Me.TextBoxX11.PreventEnterBeep = True
        Me.TextBoxX11.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX11.TabIndex = 50
        Me.TextBoxX11.Text = My.MySettings.Default.Z_Z
        Me.TextBoxX11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX13
        '
        Me.TextBoxX13.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX13.Border.Class = "TextBoxBorder"
        Me.TextBoxX13.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX13.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_tk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX13.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX13.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX13, True)
        Me.TextBoxX13.Location = New System.Drawing.Point(907, 189)
        Me.TextBoxX13.MaxLength = 1
        Me.TextBoxX13.Name = "TextBoxX13"
        Me.TextBoxX13.PreventEnterBeep = True
        Me.TextBoxX13.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX13.TabIndex = 39
        Me.TextBoxX13.Text = My.MySettings.Default.Z_tk
        Me.TextBoxX13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX14
        '
        Me.TextBoxX14.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX14.Border.Class = "TextBoxBorder"
        Me.TextBoxX14.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX14.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_sk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX14.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX14.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX14, True)
        Me.TextBoxX14.Location = New System.Drawing.Point(809, 190)
        Me.TextBoxX14.MaxLength = 1
        Me.TextBoxX14.Name = "TextBoxX14"
        Me.TextBoxX14.PreventEnterBeep = True
        Me.TextBoxX14.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX14.TabIndex = 37
        Me.TextBoxX14.Text = My.MySettings.Default.Z_sk
        Me.TextBoxX14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX15
        '
        Me.TextBoxX15.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX15.Border.Class = "TextBoxBorder"
        Me.TextBoxX15.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX15.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_rk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX15.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX15.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX15, True)
        Me.TextBoxX15.Location = New System.Drawing.Point(709, 191)
        Me.TextBoxX15.MaxLength = 1
        Me.TextBoxX15.Name = "TextBoxX15"
        Me.TextBoxX15.PreventEnterBeep = True
        Me.TextBoxX15.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX15.TabIndex = 35
        Me.TextBoxX15.Text = My.MySettings.Default.Z_rk
        Me.TextBoxX15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX16
        '
        Me.TextBoxX16.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX16.Border.Class = "TextBoxBorder"
        Me.TextBoxX16.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX16.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_qk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX16.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX16.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX16, True)
        Me.TextBoxX16.Location = New System.Drawing.Point(614, 192)
        Me.TextBoxX16.MaxLength = 1
        Me.TextBoxX16.Name = "TextBoxX16"
        Me.TextBoxX16.PreventEnterBeep = True
        Me.TextBoxX16.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX16.TabIndex = 33
        Me.TextBoxX16.Text = My.MySettings.Default.Z_qk
        Me.TextBoxX16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX17
        '
        Me.TextBoxX17.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX17.Border.Class = "TextBoxBorder"
        Me.TextBoxX17.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX17.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_pk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX17.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX17.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX17, True)
        Me.TextBoxX17.Location = New System.Drawing.Point(525, 193)
        Me.TextBoxX17.MaxLength = 1
        Me.TextBoxX17.Name = "TextBoxX17"
        Me.TextBoxX17.PreventEnterBeep = True
        Me.TextBoxX17.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX17.TabIndex = 31
        Me.TextBoxX17.Text = My.MySettings.Default.Z_pk
        Me.TextBoxX17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX19
        '
        Me.TextBoxX19.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX19.Border.Class = "TextBoxBorder"
        Me.TextBoxX19.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX19.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_T", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX19.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX19.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX19, True)
        Me.TextBoxX19.Location = New System.Drawing.Point(907, 163)
        Me.TextBoxX19.MaxLength = 1
        Me.TextBoxX19.Name = "TextBoxX19"
        Me.TextBoxX19.PreventEnterBeep = True
        Me.TextBoxX19.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX19.TabIndex = 38
        Me.TextBoxX19.Text = My.MySettings.Default.Z_T
        Me.TextBoxX19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX20
        '
        Me.TextBoxX20.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX20.Border.Class = "TextBoxBorder"
        Me.TextBoxX20.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX20.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_S", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX20.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX20.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX20, True)
        Me.TextBoxX20.Location = New System.Drawing.Point(809, 164)
        Me.TextBoxX20.MaxLength = 1
        Me.TextBoxX20.Name = "TextBoxX20"
        Me.TextBoxX20.PreventEnterBeep = True
        Me.TextBoxX20.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX20.TabIndex = 36
        Me.TextBoxX20.Text = My.MySettings.Default.Z_S
        Me.TextBoxX20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX21
        '
        Me.TextBoxX21.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX21.Border.Class = "TextBoxBorder"
        Me.TextBoxX21.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX21.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_R", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX21.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX21.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX21, True)
        Me.TextBoxX21.Location = New System.Drawing.Point(709, 165)
        Me.TextBoxX21.MaxLength = 1
        Me.TextBoxX21.Name = "TextBoxX21"
        Me.TextBoxX21.PreventEnterBeep = True
        Me.TextBoxX21.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX21.TabIndex = 34
        Me.TextBoxX21.Text = My.MySettings.Default.Z_R
        Me.TextBoxX21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX22
        '
        Me.TextBoxX22.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX22.Border.Class = "TextBoxBorder"
        Me.TextBoxX22.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX22.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_Q", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX22.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX22.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX22, True)
        Me.TextBoxX22.Location = New System.Drawing.Point(614, 166)
        Me.TextBoxX22.MaxLength = 1
        Me.TextBoxX22.Name = "TextBoxX22"
        Me.TextBoxX22.PreventEnterBeep = True
        Me.TextBoxX22.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX22.TabIndex = 32
        Me.TextBoxX22.Text = My.MySettings.Default.Z_Q
        Me.TextBoxX22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX23
        '
        Me.TextBoxX23.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX23.Border.Class = "TextBoxBorder"
        Me.TextBoxX23.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX23.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_P", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX23.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX23.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX23, True)
        Me.TextBoxX23.Location = New System.Drawing.Point(525, 167)
        Me.TextBoxX23.MaxLength = 1
        Me.TextBoxX23.Name = "TextBoxX23"
        Me.TextBoxX23.PreventEnterBeep = True
        Me.TextBoxX23.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX23.TabIndex = 30
        Me.TextBoxX23.Text = My.MySettings.Default.Z_P
        Me.TextBoxX23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX25
        '
        Me.TextBoxX25.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX25.Border.Class = "TextBoxBorder"
        Me.TextBoxX25.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX25.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_jk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX25.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX25.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX25, True)
        Me.TextBoxX25.Location = New System.Drawing.Point(907, 123)
        Me.TextBoxX25.MaxLength = 1
        Me.TextBoxX25.Name = "TextBoxX25"
        Me.TextBoxX25.PreventEnterBeep = True
        Me.TextBoxX25.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX25.TabIndex = 19
        Me.TextBoxX25.Text = My.MySettings.Default.Z_jk
        Me.TextBoxX25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX37
        '
        Me.TextBoxX37.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX37.Border.Class = "TextBoxBorder"
        Me.TextBoxX37.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX37.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_ik", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX37.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX37.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX37, True)
        Me.TextBoxX37.Location = New System.Drawing.Point(809, 124)
        Me.TextBoxX37.MaxLength = 1
        Me.TextBoxX37.Name = "TextBoxX37"
        Me.TextBoxX37.PreventEnterBeep = True
        Me.TextBoxX37.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX37.TabIndex = 17
        Me.TextBoxX37.Text = My.MySettings.Default.Z_ik
        Me.TextBoxX37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX38
        '
        Me.TextBoxX38.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX38.Border.Class = "TextBoxBorder"
        Me.TextBoxX38.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX38.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_hk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX38.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX38.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX38, True)
        Me.TextBoxX38.Location = New System.Drawing.Point(709, 125)
        Me.TextBoxX38.MaxLength = 1
        Me.TextBoxX38.Name = "TextBoxX38"
        Me.TextBoxX38.PreventEnterBeep = True
        Me.TextBoxX38.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX38.TabIndex = 15
        Me.TextBoxX38.Text = My.MySettings.Default.Z_hk
        Me.TextBoxX38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX39
        '
        Me.TextBoxX39.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX39.Border.Class = "TextBoxBorder"
        Me.TextBoxX39.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX39.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_gk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX39.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX39.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX39, True)
        Me.TextBoxX39.Location = New System.Drawing.Point(614, 126)
        Me.TextBoxX39.MaxLength = 1
        Me.TextBoxX39.Name = "TextBoxX39"
        Me.TextBoxX39.PreventEnterBeep = True
        Me.TextBoxX39.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX39.TabIndex = 13
        Me.TextBoxX39.Text = My.MySettings.Default.Z_gk
        Me.TextBoxX39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX40
        '
        Me.TextBoxX40.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX40.Border.Class = "TextBoxBorder"
        Me.TextBoxX40.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX40.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_fk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX40.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX40.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX40, True)
        Me.TextBoxX40.Location = New System.Drawing.Point(525, 127)
        Me.TextBoxX40.MaxLength = 1
        Me.TextBoxX40.Name = "TextBoxX40"
        Me.TextBoxX40.PreventEnterBeep = True
        Me.TextBoxX40.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX40.TabIndex = 11
        Me.TextBoxX40.Text = My.MySettings.Default.Z_fk
        Me.TextBoxX40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX66
        '
        Me.TextBoxX66.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX66.Border.Class = "TextBoxBorder"
        Me.TextBoxX66.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX66.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_J", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX66.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX66.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX66, True)
        Me.TextBoxX66.Location = New System.Drawing.Point(907, 97)
        Me.TextBoxX66.MaxLength = 1
        Me.TextBoxX66.Name = "TextBoxX66"
        Me.TextBoxX66.PreventEnterBeep = True
        Me.TextBoxX66.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX66.TabIndex = 18
        Me.TextBoxX66.Text = My.MySettings.Default.Z_J
        Me.TextBoxX66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX67
        '
        Me.TextBoxX67.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX67.Border.Class = "TextBoxBorder"
        Me.TextBoxX67.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX67.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_I", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX67.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX67.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX67, True)
        Me.TextBoxX67.Location = New System.Drawing.Point(809, 98)
        Me.TextBoxX67.MaxLength = 1
        Me.TextBoxX67.Name = "TextBoxX67"
        Me.TextBoxX67.PreventEnterBeep = True
        Me.TextBoxX67.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX67.TabIndex = 16
        Me.TextBoxX67.Text = My.MySettings.Default.Z_I
        Me.TextBoxX67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX68
        '
        Me.TextBoxX68.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX68.Border.Class = "TextBoxBorder"
        Me.TextBoxX68.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX68.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_H", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX68.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX68.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX68, True)
        Me.TextBoxX68.Location = New System.Drawing.Point(709, 99)
        Me.TextBoxX68.MaxLength = 1
        Me.TextBoxX68.Name = "TextBoxX68"
        Me.TextBoxX68.PreventEnterBeep = True
        Me.TextBoxX68.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX68.TabIndex = 14
        Me.TextBoxX68.Text = My.MySettings.Default.Z_H
        Me.TextBoxX68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX69
        '
        Me.TextBoxX69.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX69.Border.Class = "TextBoxBorder"
        Me.TextBoxX69.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX69.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_G", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX69.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX69.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX69, True)
        Me.TextBoxX69.Location = New System.Drawing.Point(614, 100)
        Me.TextBoxX69.MaxLength = 1
        Me.TextBoxX69.Name = "TextBoxX69"
        Me.TextBoxX69.PreventEnterBeep = True
        Me.TextBoxX69.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX69.TabIndex = 12
        Me.TextBoxX69.Text = My.MySettings.Default.Z_G
        Me.TextBoxX69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxX70
        '
        Me.TextBoxX70.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX70.Border.Class = "TextBoxBorder"
        Me.TextBoxX70.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX70.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_F", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX70.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX70.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.TextBoxX70, True)
        Me.TextBoxX70.Location = New System.Drawing.Point(525, 101)
        Me.TextBoxX70.MaxLength = 1
        Me.TextBoxX70.Name = "TextBoxX70"
        Me.TextBoxX70.PreventEnterBeep = True
        Me.TextBoxX70.Size = New System.Drawing.Size(22, 20)
        Me.TextBoxX70.TabIndex = 10
        Me.TextBoxX70.Text = My.MySettings.Default.Z_F
        Me.TextBoxX70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelX12
        '
        Me.LabelX12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.ForeColor = System.Drawing.Color.Black
        Me.LabelX12.Location = New System.Drawing.Point(101, 105)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(25, 20)
        Me.LabelX12.TabIndex = 69
        Me.LabelX12.Text = "B ="
        Me.LabelX12.WordWrap = True
        '
        'LabelX18
        '
        Me.LabelX18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.ForeColor = System.Drawing.Color.Black
        Me.LabelX18.Location = New System.Drawing.Point(196, 104)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(25, 20)
        Me.LabelX18.TabIndex = 81
        Me.LabelX18.Text = "C ="
        Me.LabelX18.WordWrap = True
        '
        'LabelX24
        '
        Me.LabelX24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.ForeColor = System.Drawing.Color.Black
        Me.LabelX24.Location = New System.Drawing.Point(296, 103)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(25, 20)
        Me.LabelX24.TabIndex = 93
        Me.LabelX24.Text = "D ="
        Me.LabelX24.WordWrap = True
        '
        'LabelX27
        '
        Me.LabelX27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX27.ForeColor = System.Drawing.Color.Black
        Me.LabelX27.Location = New System.Drawing.Point(394, 102)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(25, 20)
        Me.LabelX27.TabIndex = 105
        Me.LabelX27.Text = "E ="
        Me.LabelX27.WordWrap = True
        '
        'LabelX28
        '
        Me.LabelX28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.ForeColor = System.Drawing.Color.Black
        Me.LabelX28.Location = New System.Drawing.Point(876, 310)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(25, 20)
        Me.LabelX28.TabIndex = 127
        Me.LabelX28.Text = "0 ="
        Me.LabelX28.WordWrap = True
        '
        'LabelX29
        '
        Me.LabelX29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.ForeColor = System.Drawing.Color.Black
        Me.LabelX29.Location = New System.Drawing.Point(394, 313)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(25, 20)
        Me.LabelX29.TabIndex = 125
        Me.LabelX29.Text = "5 ="
        Me.LabelX29.WordWrap = True
        '
        'LabelX30
        '
        Me.LabelX30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.ForeColor = System.Drawing.Color.Black
        Me.LabelX30.Location = New System.Drawing.Point(778, 311)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(25, 20)
        Me.LabelX30.TabIndex = 123
        Me.LabelX30.Text = "9 ="
        Me.LabelX30.WordWrap = True
        '
        'LabelX31
        '
        Me.LabelX31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX31.ForeColor = System.Drawing.Color.Black
        Me.LabelX31.Location = New System.Drawing.Point(296, 314)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(25, 20)
        Me.LabelX31.TabIndex = 121
        Me.LabelX31.Text = "4 ="
        Me.LabelX31.WordWrap = True
        '
        'LabelX32
        '
        Me.LabelX32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX32.ForeColor = System.Drawing.Color.Black
        Me.LabelX32.Location = New System.Drawing.Point(678, 312)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(25, 20)
        Me.LabelX32.TabIndex = 119
        Me.LabelX32.Text = "8 ="
        Me.LabelX32.WordWrap = True
        '
        'LabelX33
        '
        Me.LabelX33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX33.ForeColor = System.Drawing.Color.Black
        Me.LabelX33.Location = New System.Drawing.Point(196, 315)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(25, 20)
        Me.LabelX33.TabIndex = 117
        Me.LabelX33.Text = "3 ="
        Me.LabelX33.WordWrap = True
        '
        'LabelX34
        '
        Me.LabelX34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX34.ForeColor = System.Drawing.Color.Black
        Me.LabelX34.Location = New System.Drawing.Point(583, 313)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(25, 20)
        Me.LabelX34.TabIndex = 115
        Me.LabelX34.Text = "7 ="
        Me.LabelX34.WordWrap = True
        '
        'LabelX35
        '
        Me.LabelX35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX35.ForeColor = System.Drawing.Color.Black
        Me.LabelX35.Location = New System.Drawing.Point(101, 316)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(25, 20)
        Me.LabelX35.TabIndex = 113
        Me.LabelX35.Text = "2 ="
        Me.LabelX35.WordWrap = True
        '
        'LabelX36
        '
        Me.LabelX36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX36.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX36.ForeColor = System.Drawing.Color.Black
        Me.LabelX36.Location = New System.Drawing.Point(494, 314)
        Me.LabelX36.Name = "LabelX36"
        Me.LabelX36.Size = New System.Drawing.Size(25, 20)
        Me.LabelX36.TabIndex = 111
        Me.LabelX36.Text = "6 ="
        Me.LabelX36.WordWrap = True
        '
        'LabelX37
        '
        Me.LabelX37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX37.ForeColor = System.Drawing.Color.Black
        Me.LabelX37.Location = New System.Drawing.Point(12, 317)
        Me.LabelX37.Name = "LabelX37"
        Me.LabelX37.Size = New System.Drawing.Size(25, 20)
        Me.LabelX37.TabIndex = 109
        Me.LabelX37.Text = "1 ="
        Me.LabelX37.WordWrap = True
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.AntiAlias = True
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.ButtonX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Location = New System.Drawing.Point(799, 371)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(130, 41)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 69
        Me.ButtonX1.Text = "&Übernehmen"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Location = New System.Drawing.Point(652, 371)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(130, 41)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.TabIndex = 70
        Me.ButtonX2.Text = "&Abbrechen"
        '
        'LabelX42
        '
        Me.LabelX42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX42.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX42.ForeColor = System.Drawing.Color.Black
        Me.LabelX42.Location = New System.Drawing.Point(394, 128)
        Me.LabelX42.Name = "LabelX42"
        Me.LabelX42.Size = New System.Drawing.Size(25, 20)
        Me.LabelX42.TabIndex = 145
        Me.LabelX42.Text = "e ="
        Me.LabelX42.WordWrap = True
        '
        'LabelX43
        '
        Me.LabelX43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX43.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX43.ForeColor = System.Drawing.Color.Black
        Me.LabelX43.Location = New System.Drawing.Point(296, 129)
        Me.LabelX43.Name = "LabelX43"
        Me.LabelX43.Size = New System.Drawing.Size(25, 20)
        Me.LabelX43.TabIndex = 144
        Me.LabelX43.Text = "d ="
        Me.LabelX43.WordWrap = True
        '
        'LabelX44
        '
        Me.LabelX44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX44.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX44.ForeColor = System.Drawing.Color.Black
        Me.LabelX44.Location = New System.Drawing.Point(196, 130)
        Me.LabelX44.Name = "LabelX44"
        Me.LabelX44.Size = New System.Drawing.Size(25, 20)
        Me.LabelX44.TabIndex = 143
        Me.LabelX44.Text = "c ="
        Me.LabelX44.WordWrap = True
        '
        'LabelX45
        '
        Me.LabelX45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX45.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX45.ForeColor = System.Drawing.Color.Black
        Me.LabelX45.Location = New System.Drawing.Point(101, 131)
        Me.LabelX45.Name = "LabelX45"
        Me.LabelX45.Size = New System.Drawing.Size(25, 20)
        Me.LabelX45.TabIndex = 142
        Me.LabelX45.Text = "b ="
        Me.LabelX45.WordWrap = True
        '
        'LabelX46
        '
        Me.LabelX46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX46.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX46.ForeColor = System.Drawing.Color.Black
        Me.LabelX46.Location = New System.Drawing.Point(12, 132)
        Me.LabelX46.Name = "LabelX46"
        Me.LabelX46.Size = New System.Drawing.Size(25, 20)
        Me.LabelX46.TabIndex = 141
        Me.LabelX46.Text = "a ="
        Me.LabelX46.WordWrap = True
        '
        'LabelX47
        '
        Me.LabelX47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX47.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX47.ForeColor = System.Drawing.Color.Black
        Me.LabelX47.Location = New System.Drawing.Point(394, 194)
        Me.LabelX47.Name = "LabelX47"
        Me.LabelX47.Size = New System.Drawing.Size(25, 20)
        Me.LabelX47.TabIndex = 165
        Me.LabelX47.Text = "o ="
        Me.LabelX47.WordWrap = True
        '
        'LabelX48
        '
        Me.LabelX48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX48.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX48.ForeColor = System.Drawing.Color.Black
        Me.LabelX48.Location = New System.Drawing.Point(296, 195)
        Me.LabelX48.Name = "LabelX48"
        Me.LabelX48.Size = New System.Drawing.Size(25, 20)
        Me.LabelX48.TabIndex = 164
        Me.LabelX48.Text = "n ="
        Me.LabelX48.WordWrap = True
        '
        'LabelX49
        '
        Me.LabelX49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX49.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX49.ForeColor = System.Drawing.Color.Black
        Me.LabelX49.Location = New System.Drawing.Point(196, 196)
        Me.LabelX49.Name = "LabelX49"
        Me.LabelX49.Size = New System.Drawing.Size(25, 20)
        Me.LabelX49.TabIndex = 163
        Me.LabelX49.Text = "m ="
        Me.LabelX49.WordWrap = True
        '
        'LabelX50
        '
        Me.LabelX50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX50.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX50.ForeColor = System.Drawing.Color.Black
        Me.LabelX50.Location = New System.Drawing.Point(101, 197)
        Me.LabelX50.Name = "LabelX50"
        Me.LabelX50.Size = New System.Drawing.Size(25, 20)
        Me.LabelX50.TabIndex = 162
        Me.LabelX50.Text = "l ="
        Me.LabelX50.WordWrap = True
        '
        'LabelX51
        '
        Me.LabelX51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX51.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX51.ForeColor = System.Drawing.Color.Black
        Me.LabelX51.Location = New System.Drawing.Point(12, 198)
        Me.LabelX51.Name = "LabelX51"
        Me.LabelX51.Size = New System.Drawing.Size(25, 20)
        Me.LabelX51.TabIndex = 161
        Me.LabelX51.Text = "k ="
        Me.LabelX51.WordWrap = True
        '
        'LabelX52
        '
        Me.LabelX52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX52.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX52.ForeColor = System.Drawing.Color.Black
        Me.LabelX52.Location = New System.Drawing.Point(394, 168)
        Me.LabelX52.Name = "LabelX52"
        Me.LabelX52.Size = New System.Drawing.Size(25, 20)
        Me.LabelX52.TabIndex = 155
        Me.LabelX52.Text = "O ="
        Me.LabelX52.WordWrap = True
        '
        'LabelX53
        '
        Me.LabelX53.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX53.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX53.ForeColor = System.Drawing.Color.Black
        Me.LabelX53.Location = New System.Drawing.Point(296, 169)
        Me.LabelX53.Name = "LabelX53"
        Me.LabelX53.Size = New System.Drawing.Size(25, 20)
        Me.LabelX53.TabIndex = 154
        Me.LabelX53.Text = "N ="
        Me.LabelX53.WordWrap = True
        '
        'LabelX54
        '
        Me.LabelX54.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX54.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX54.ForeColor = System.Drawing.Color.Black
        Me.LabelX54.Location = New System.Drawing.Point(196, 170)
        Me.LabelX54.Name = "LabelX54"
        Me.LabelX54.Size = New System.Drawing.Size(25, 20)
        Me.LabelX54.TabIndex = 153
        Me.LabelX54.Text = "M ="
        Me.LabelX54.WordWrap = True
        '
        'LabelX55
        '
        Me.LabelX55.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX55.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX55.ForeColor = System.Drawing.Color.Black
        Me.LabelX55.Location = New System.Drawing.Point(101, 171)
        Me.LabelX55.Name = "LabelX55"
        Me.LabelX55.Size = New System.Drawing.Size(25, 20)
        Me.LabelX55.TabIndex = 152
        Me.LabelX55.Text = "L ="
        Me.LabelX55.WordWrap = True
        '
        'LabelX56
        '
        Me.LabelX56.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX56.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX56.ForeColor = System.Drawing.Color.Black
        Me.LabelX56.Location = New System.Drawing.Point(12, 172)
        Me.LabelX56.Name = "LabelX56"
        Me.LabelX56.Size = New System.Drawing.Size(25, 20)
        Me.LabelX56.TabIndex = 151
        Me.LabelX56.Text = "K ="
        Me.LabelX56.WordWrap = True
        '
        'LabelX57
        '
        Me.LabelX57.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX57.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX57.ForeColor = System.Drawing.Color.Black
        Me.LabelX57.Location = New System.Drawing.Point(394, 258)
        Me.LabelX57.Name = "LabelX57"
        Me.LabelX57.Size = New System.Drawing.Size(25, 20)
        Me.LabelX57.TabIndex = 185
        Me.LabelX57.Text = "y ="
        Me.LabelX57.WordWrap = True
        '
        'LabelX58
        '
        Me.LabelX58.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX58.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX58.ForeColor = System.Drawing.Color.Black
        Me.LabelX58.Location = New System.Drawing.Point(296, 259)
        Me.LabelX58.Name = "LabelX58"
        Me.LabelX58.Size = New System.Drawing.Size(25, 20)
        Me.LabelX58.TabIndex = 184
        Me.LabelX58.Text = "x ="
        Me.LabelX58.WordWrap = True
        '
        'LabelX59
        '
        Me.LabelX59.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX59.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX59.ForeColor = System.Drawing.Color.Black
        Me.LabelX59.Location = New System.Drawing.Point(196, 260)
        Me.LabelX59.Name = "LabelX59"
        Me.LabelX59.Size = New System.Drawing.Size(25, 20)
        Me.LabelX59.TabIndex = 183
        Me.LabelX59.Text = "w ="
        Me.LabelX59.WordWrap = True
        '
        'LabelX60
        '
        Me.LabelX60.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX60.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX60.ForeColor = System.Drawing.Color.Black
        Me.LabelX60.Location = New System.Drawing.Point(101, 261)
        Me.LabelX60.Name = "LabelX60"
        Me.LabelX60.Size = New System.Drawing.Size(25, 20)
        Me.LabelX60.TabIndex = 182
        Me.LabelX60.Text = "v ="
        Me.LabelX60.WordWrap = True
        '
        'LabelX61
        '
        Me.LabelX61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX61.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX61.ForeColor = System.Drawing.Color.Black
        Me.LabelX61.Location = New System.Drawing.Point(12, 262)
        Me.LabelX61.Name = "LabelX61"
        Me.LabelX61.Size = New System.Drawing.Size(25, 20)
        Me.LabelX61.TabIndex = 181
        Me.LabelX61.Text = "u ="
        Me.LabelX61.WordWrap = True
        '
        'LabelX62
        '
        Me.LabelX62.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX62.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX62.ForeColor = System.Drawing.Color.Black
        Me.LabelX62.Location = New System.Drawing.Point(394, 232)
        Me.LabelX62.Name = "LabelX62"
        Me.LabelX62.Size = New System.Drawing.Size(25, 20)
        Me.LabelX62.TabIndex = 175
        Me.LabelX62.Text = "Y ="
        Me.LabelX62.WordWrap = True
        '
        'LabelX63
        '
        Me.LabelX63.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX63.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX63.ForeColor = System.Drawing.Color.Black
        Me.LabelX63.Location = New System.Drawing.Point(296, 233)
        Me.LabelX63.Name = "LabelX63"
        Me.LabelX63.Size = New System.Drawing.Size(25, 20)
        Me.LabelX63.TabIndex = 174
        Me.LabelX63.Text = "X ="
        Me.LabelX63.WordWrap = True
        '
        'LabelX64
        '
        Me.LabelX64.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX64.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX64.ForeColor = System.Drawing.Color.Black
        Me.LabelX64.Location = New System.Drawing.Point(196, 234)
        Me.LabelX64.Name = "LabelX64"
        Me.LabelX64.Size = New System.Drawing.Size(25, 20)
        Me.LabelX64.TabIndex = 173
        Me.LabelX64.Text = "W ="
        Me.LabelX64.WordWrap = True
        '
        'LabelX65
        '
        Me.LabelX65.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX65.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX65.ForeColor = System.Drawing.Color.Black
        Me.LabelX65.Location = New System.Drawing.Point(101, 235)
        Me.LabelX65.Name = "LabelX65"
        Me.LabelX65.Size = New System.Drawing.Size(25, 20)
        Me.LabelX65.TabIndex = 172
        Me.LabelX65.Text = "V ="
        Me.LabelX65.WordWrap = True
        '
        'LabelX66
        '
        Me.LabelX66.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX66.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX66.ForeColor = System.Drawing.Color.Black
        Me.LabelX66.Location = New System.Drawing.Point(12, 236)
        Me.LabelX66.Name = "LabelX66"
        Me.LabelX66.Size = New System.Drawing.Size(25, 20)
        Me.LabelX66.TabIndex = 171
        Me.LabelX66.Text = "U ="
        Me.LabelX66.WordWrap = True
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.ForeColor = System.Drawing.Color.Black
        Me.LabelX3.Location = New System.Drawing.Point(778, 254)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(25, 20)
        Me.LabelX3.TabIndex = 244
        Me.LabelX3.Text = "ü ="
        Me.LabelX3.WordWrap = True
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.ForeColor = System.Drawing.Color.Black
        Me.LabelX4.Location = New System.Drawing.Point(678, 255)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(25, 20)
        Me.LabelX4.TabIndex = 243
        Me.LabelX4.Text = "ö ="
        Me.LabelX4.WordWrap = True
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.ForeColor = System.Drawing.Color.Black
        Me.LabelX5.Location = New System.Drawing.Point(583, 256)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(25, 20)
        Me.LabelX5.TabIndex = 242
        Me.LabelX5.Text = "ä ="
        Me.LabelX5.WordWrap = True
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.ForeColor = System.Drawing.Color.Black
        Me.LabelX6.Location = New System.Drawing.Point(494, 257)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(25, 20)
        Me.LabelX6.TabIndex = 241
        Me.LabelX6.Text = "z ="
        Me.LabelX6.WordWrap = True
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.ForeColor = System.Drawing.Color.Black
        Me.LabelX7.Location = New System.Drawing.Point(876, 227)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(25, 20)
        Me.LabelX7.TabIndex = 235
        Me.LabelX7.Text = "ß ="
        Me.LabelX7.WordWrap = True
        '
        'LabelX8
        '
        Me.LabelX8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.ForeColor = System.Drawing.Color.Black
        Me.LabelX8.Location = New System.Drawing.Point(778, 228)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(25, 20)
        Me.LabelX8.TabIndex = 234
        Me.LabelX8.Text = "Ü ="
        Me.LabelX8.WordWrap = True
        '
        'LabelX9
        '
        Me.LabelX9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.ForeColor = System.Drawing.Color.Black
        Me.LabelX9.Location = New System.Drawing.Point(678, 229)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(25, 20)
        Me.LabelX9.TabIndex = 233
        Me.LabelX9.Text = "Ö ="
        Me.LabelX9.WordWrap = True
        '
        'LabelX10
        '
        Me.LabelX10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.ForeColor = System.Drawing.Color.Black
        Me.LabelX10.Location = New System.Drawing.Point(583, 230)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(25, 20)
        Me.LabelX10.TabIndex = 232
        Me.LabelX10.Text = "Ä ="
        Me.LabelX10.WordWrap = True
        '
        'LabelX11
        '
        Me.LabelX11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.ForeColor = System.Drawing.Color.Black
        Me.LabelX11.Location = New System.Drawing.Point(494, 231)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(25, 20)
        Me.LabelX11.TabIndex = 231
        Me.LabelX11.Text = "Z ="
        Me.LabelX11.WordWrap = True
        '
        'LabelX13
        '
        Me.LabelX13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.ForeColor = System.Drawing.Color.Black
        Me.LabelX13.Location = New System.Drawing.Point(876, 189)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(25, 20)
        Me.LabelX13.TabIndex = 225
        Me.LabelX13.Text = "t ="
        Me.LabelX13.WordWrap = True
        '
        'LabelX14
        '
        Me.LabelX14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.ForeColor = System.Drawing.Color.Black
        Me.LabelX14.Location = New System.Drawing.Point(778, 190)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(25, 20)
        Me.LabelX14.TabIndex = 224
        Me.LabelX14.Text = "s ="
        Me.LabelX14.WordWrap = True
        '
        'LabelX15
        '
        Me.LabelX15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.ForeColor = System.Drawing.Color.Black
        Me.LabelX15.Location = New System.Drawing.Point(678, 191)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(25, 20)
        Me.LabelX15.TabIndex = 223
        Me.LabelX15.Text = "r ="
        Me.LabelX15.WordWrap = True
        '
        'LabelX16
        '
        Me.LabelX16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.ForeColor = System.Drawing.Color.Black
        Me.LabelX16.Location = New System.Drawing.Point(583, 192)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(25, 20)
        Me.LabelX16.TabIndex = 222
        Me.LabelX16.Text = "q ="
        Me.LabelX16.WordWrap = True
        '
        'LabelX17
        '
        Me.LabelX17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.ForeColor = System.Drawing.Color.Black
        Me.LabelX17.Location = New System.Drawing.Point(494, 193)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(25, 20)
        Me.LabelX17.TabIndex = 221
        Me.LabelX17.Text = "p ="
        Me.LabelX17.WordWrap = True
        '
        'LabelX19
        '
        Me.LabelX19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.ForeColor = System.Drawing.Color.Black
        Me.LabelX19.Location = New System.Drawing.Point(876, 163)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(25, 20)
        Me.LabelX19.TabIndex = 215
        Me.LabelX19.Text = "T ="
        Me.LabelX19.WordWrap = True
        '
        'LabelX20
        '
        Me.LabelX20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.ForeColor = System.Drawing.Color.Black
        Me.LabelX20.Location = New System.Drawing.Point(778, 164)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(25, 20)
        Me.LabelX20.TabIndex = 214
        Me.LabelX20.Text = "S ="
        Me.LabelX20.WordWrap = True
        '
        'LabelX21
        '
        Me.LabelX21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.ForeColor = System.Drawing.Color.Black
        Me.LabelX21.Location = New System.Drawing.Point(678, 165)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(25, 20)
        Me.LabelX21.TabIndex = 213
        Me.LabelX21.Text = "R ="
        Me.LabelX21.WordWrap = True
        '
        'LabelX22
        '
        Me.LabelX22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.ForeColor = System.Drawing.Color.Black
        Me.LabelX22.Location = New System.Drawing.Point(583, 166)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(25, 20)
        Me.LabelX22.TabIndex = 212
        Me.LabelX22.Text = "Q ="
        Me.LabelX22.WordWrap = True
        '
        'LabelX23
        '
        Me.LabelX23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.ForeColor = System.Drawing.Color.Black
        Me.LabelX23.Location = New System.Drawing.Point(494, 167)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(25, 20)
        Me.LabelX23.TabIndex = 211
        Me.LabelX23.Text = "P ="
        Me.LabelX23.WordWrap = True
        '
        'LabelX25
        '
        Me.LabelX25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.ForeColor = System.Drawing.Color.Black
        Me.LabelX25.Location = New System.Drawing.Point(876, 123)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(25, 20)
        Me.LabelX25.TabIndex = 205
        Me.LabelX25.Text = "j ="
        Me.LabelX25.WordWrap = True
        '
        'LabelX38
        '
        Me.LabelX38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX38.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX38.ForeColor = System.Drawing.Color.Black
        Me.LabelX38.Location = New System.Drawing.Point(778, 124)
        Me.LabelX38.Name = "LabelX38"
        Me.LabelX38.Size = New System.Drawing.Size(25, 20)
        Me.LabelX38.TabIndex = 204
        Me.LabelX38.Text = "i ="
        Me.LabelX38.WordWrap = True
        '
        'LabelX39
        '
        Me.LabelX39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX39.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX39.ForeColor = System.Drawing.Color.Black
        Me.LabelX39.Location = New System.Drawing.Point(678, 125)
        Me.LabelX39.Name = "LabelX39"
        Me.LabelX39.Size = New System.Drawing.Size(25, 20)
        Me.LabelX39.TabIndex = 203
        Me.LabelX39.Text = "h ="
        Me.LabelX39.WordWrap = True
        '
        'LabelX40
        '
        Me.LabelX40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX40.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX40.ForeColor = System.Drawing.Color.Black
        Me.LabelX40.Location = New System.Drawing.Point(583, 126)
        Me.LabelX40.Name = "LabelX40"
        Me.LabelX40.Size = New System.Drawing.Size(25, 20)
        Me.LabelX40.TabIndex = 202
        Me.LabelX40.Text = "g ="
        Me.LabelX40.WordWrap = True
        '
        'LabelX41
        '
        Me.LabelX41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX41.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX41.ForeColor = System.Drawing.Color.Black
        Me.LabelX41.Location = New System.Drawing.Point(494, 127)
        Me.LabelX41.Name = "LabelX41"
        Me.LabelX41.Size = New System.Drawing.Size(25, 20)
        Me.LabelX41.TabIndex = 201
        Me.LabelX41.Text = "f ="
        Me.LabelX41.WordWrap = True
        '
        'LabelX67
        '
        Me.LabelX67.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX67.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX67.ForeColor = System.Drawing.Color.Black
        Me.LabelX67.Location = New System.Drawing.Point(876, 97)
        Me.LabelX67.Name = "LabelX67"
        Me.LabelX67.Size = New System.Drawing.Size(25, 20)
        Me.LabelX67.TabIndex = 195
        Me.LabelX67.Text = "J ="
        Me.LabelX67.WordWrap = True
        '
        'LabelX68
        '
        Me.LabelX68.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX68.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX68.ForeColor = System.Drawing.Color.Black
        Me.LabelX68.Location = New System.Drawing.Point(778, 98)
        Me.LabelX68.Name = "LabelX68"
        Me.LabelX68.Size = New System.Drawing.Size(25, 20)
        Me.LabelX68.TabIndex = 194
        Me.LabelX68.Text = "I ="
        Me.LabelX68.WordWrap = True
        '
        'LabelX69
        '
        Me.LabelX69.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX69.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX69.ForeColor = System.Drawing.Color.Black
        Me.LabelX69.Location = New System.Drawing.Point(678, 99)
        Me.LabelX69.Name = "LabelX69"
        Me.LabelX69.Size = New System.Drawing.Size(25, 20)
        Me.LabelX69.TabIndex = 193
        Me.LabelX69.Text = "H ="
        Me.LabelX69.WordWrap = True
        '
        'LabelX70
        '
        Me.LabelX70.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX70.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX70.ForeColor = System.Drawing.Color.Black
        Me.LabelX70.Location = New System.Drawing.Point(583, 100)
        Me.LabelX70.Name = "LabelX70"
        Me.LabelX70.Size = New System.Drawing.Size(25, 20)
        Me.LabelX70.TabIndex = 192
        Me.LabelX70.Text = "G ="
        Me.LabelX70.WordWrap = True
        '
        'LabelX71
        '
        Me.LabelX71.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX71.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX71.ForeColor = System.Drawing.Color.Black
        Me.LabelX71.Location = New System.Drawing.Point(494, 101)
        Me.LabelX71.Name = "LabelX71"
        Me.LabelX71.Size = New System.Drawing.Size(25, 20)
        Me.LabelX71.TabIndex = 191
        Me.LabelX71.Text = "F ="
        Me.LabelX71.WordWrap = True
        '
        'Zeichen2
        '
        Me.Zeichen2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Zeichen2.Border.Class = "TextBoxBorder"
        Me.Zeichen2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Zeichen2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Z_ak", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Zeichen2.DisabledBackColor = System.Drawing.Color.White
        Me.Zeichen2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zeichen2.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.Zeichen2, True)
        Me.Zeichen2.Location = New System.Drawing.Point(43, 132)
        Me.Zeichen2.MaxLength = 1
        Me.Zeichen2.Name = "Zeichen2"
        Me.Zeichen2.PreventEnterBeep = True
        Me.Zeichen2.Size = New System.Drawing.Size(22, 20)
        Me.Zeichen2.TabIndex = 1
        Me.Zeichen2.Text = My.MySettings.Default.Z_ak
        Me.Zeichen2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ProgressBarX1
        '
        '
        '
        '
        Me.ProgressBarX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProgressBarX1.Location = New System.Drawing.Point(12, 399)
        Me.ProgressBarX1.Name = "ProgressBarX1"
        Me.ProgressBarX1.Size = New System.Drawing.Size(624, 13)
        Me.ProgressBarX1.TabIndex = 245
        Me.ProgressBarX1.Text = "ProgressBarX1"
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.ForeColor = System.Drawing.Color.Black
        Me.LabelX2.Location = New System.Drawing.Point(12, 375)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(167, 22)
        Me.LabelX2.TabIndex = 246
        Me.LabelX2.Text = "Zeichenfolge wird gespeichert..."
        Me.LabelX2.WordWrap = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'lblProzent
        '
        Me.lblProzent.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.lblProzent.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProzent.ForeColor = System.Drawing.Color.Black
        Me.lblProzent.Location = New System.Drawing.Point(469, 375)
        Me.lblProzent.Name = "lblProzent"
        Me.lblProzent.Size = New System.Drawing.Size(167, 22)
        Me.lblProzent.TabIndex = 247
        Me.lblProzent.Text = "0%"
        Me.lblProzent.TextAlignment = System.Drawing.StringAlignment.Far
        Me.lblProzent.WordWrap = True
        '
        'frmZeichen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(951, 425)
        Me.Controls.Add(Me.lblProzent)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.ProgressBarX1)
        Me.Controls.Add(Me.TextBoxX3)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.TextBoxX4)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.TextBoxX5)
        Me.Controls.Add(Me.LabelX5)
        Me.Controls.Add(Me.TextBoxX6)
        Me.Controls.Add(Me.LabelX6)
        Me.Controls.Add(Me.TextBoxX7)
        Me.Controls.Add(Me.LabelX7)
        Me.Controls.Add(Me.TextBoxX8)
        Me.Controls.Add(Me.LabelX8)
        Me.Controls.Add(Me.TextBoxX9)
        Me.Controls.Add(Me.LabelX9)
        Me.Controls.Add(Me.TextBoxX10)
        Me.Controls.Add(Me.LabelX10)
        Me.Controls.Add(Me.TextBoxX11)
        Me.Controls.Add(Me.LabelX11)
        Me.Controls.Add(Me.TextBoxX13)
        Me.Controls.Add(Me.LabelX13)
        Me.Controls.Add(Me.TextBoxX14)
        Me.Controls.Add(Me.LabelX14)
        Me.Controls.Add(Me.TextBoxX15)
        Me.Controls.Add(Me.LabelX15)
        Me.Controls.Add(Me.TextBoxX16)
        Me.Controls.Add(Me.LabelX16)
        Me.Controls.Add(Me.TextBoxX17)
        Me.Controls.Add(Me.LabelX17)
        Me.Controls.Add(Me.TextBoxX19)
        Me.Controls.Add(Me.LabelX19)
        Me.Controls.Add(Me.TextBoxX20)
        Me.Controls.Add(Me.LabelX20)
        Me.Controls.Add(Me.TextBoxX21)
        Me.Controls.Add(Me.LabelX21)
        Me.Controls.Add(Me.TextBoxX22)
        Me.Controls.Add(Me.LabelX22)
        Me.Controls.Add(Me.TextBoxX23)
        Me.Controls.Add(Me.LabelX23)
        Me.Controls.Add(Me.TextBoxX25)
        Me.Controls.Add(Me.LabelX25)
        Me.Controls.Add(Me.TextBoxX37)
        Me.Controls.Add(Me.LabelX38)
        Me.Controls.Add(Me.TextBoxX38)
        Me.Controls.Add(Me.LabelX39)
        Me.Controls.Add(Me.TextBoxX39)
        Me.Controls.Add(Me.LabelX40)
        Me.Controls.Add(Me.TextBoxX40)
        Me.Controls.Add(Me.LabelX41)
        Me.Controls.Add(Me.TextBoxX66)
        Me.Controls.Add(Me.LabelX67)
        Me.Controls.Add(Me.TextBoxX67)
        Me.Controls.Add(Me.LabelX68)
        Me.Controls.Add(Me.TextBoxX68)
        Me.Controls.Add(Me.LabelX69)
        Me.Controls.Add(Me.TextBoxX69)
        Me.Controls.Add(Me.LabelX70)
        Me.Controls.Add(Me.TextBoxX70)
        Me.Controls.Add(Me.LabelX71)
        Me.Controls.Add(Me.TextBoxX56)
        Me.Controls.Add(Me.LabelX57)
        Me.Controls.Add(Me.TextBoxX57)
        Me.Controls.Add(Me.LabelX58)
        Me.Controls.Add(Me.TextBoxX58)
        Me.Controls.Add(Me.LabelX59)
        Me.Controls.Add(Me.TextBoxX59)
        Me.Controls.Add(Me.LabelX60)
        Me.Controls.Add(Me.TextBoxX60)
        Me.Controls.Add(Me.LabelX61)
        Me.Controls.Add(Me.TextBoxX61)
        Me.Controls.Add(Me.LabelX62)
        Me.Controls.Add(Me.TextBoxX62)
        Me.Controls.Add(Me.LabelX63)
        Me.Controls.Add(Me.TextBoxX63)
        Me.Controls.Add(Me.LabelX64)
        Me.Controls.Add(Me.TextBoxX64)
        Me.Controls.Add(Me.LabelX65)
        Me.Controls.Add(Me.TextBoxX65)
        Me.Controls.Add(Me.LabelX66)
        Me.Controls.Add(Me.TextBoxX46)
        Me.Controls.Add(Me.LabelX47)
        Me.Controls.Add(Me.TextBoxX47)
        Me.Controls.Add(Me.LabelX48)
        Me.Controls.Add(Me.TextBoxX48)
        Me.Controls.Add(Me.LabelX49)
        Me.Controls.Add(Me.TextBoxX49)
        Me.Controls.Add(Me.LabelX50)
        Me.Controls.Add(Me.TextBoxX50)
        Me.Controls.Add(Me.LabelX51)
        Me.Controls.Add(Me.TextBoxX51)
        Me.Controls.Add(Me.LabelX52)
        Me.Controls.Add(Me.TextBoxX52)
        Me.Controls.Add(Me.LabelX53)
        Me.Controls.Add(Me.TextBoxX53)
        Me.Controls.Add(Me.LabelX54)
        Me.Controls.Add(Me.TextBoxX54)
        Me.Controls.Add(Me.LabelX55)
        Me.Controls.Add(Me.TextBoxX55)
        Me.Controls.Add(Me.LabelX56)
        Me.Controls.Add(Me.TextBoxX41)
        Me.Controls.Add(Me.LabelX42)
        Me.Controls.Add(Me.TextBoxX42)
        Me.Controls.Add(Me.LabelX43)
        Me.Controls.Add(Me.TextBoxX43)
        Me.Controls.Add(Me.LabelX44)
        Me.Controls.Add(Me.Zeichen4)
        Me.Controls.Add(Me.LabelX45)
        Me.Controls.Add(Me.Zeichen2)
        Me.Controls.Add(Me.LabelX46)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.TextBoxX27)
        Me.Controls.Add(Me.LabelX28)
        Me.Controls.Add(Me.TextBoxX28)
        Me.Controls.Add(Me.LabelX29)
        Me.Controls.Add(Me.TextBoxX29)
        Me.Controls.Add(Me.LabelX30)
        Me.Controls.Add(Me.TextBoxX30)
        Me.Controls.Add(Me.LabelX31)
        Me.Controls.Add(Me.TextBoxX31)
        Me.Controls.Add(Me.LabelX32)
        Me.Controls.Add(Me.TextBoxX32)
        Me.Controls.Add(Me.LabelX33)
        Me.Controls.Add(Me.TextBoxX33)
        Me.Controls.Add(Me.LabelX34)
        Me.Controls.Add(Me.TextBoxX34)
        Me.Controls.Add(Me.LabelX35)
        Me.Controls.Add(Me.TextBoxX35)
        Me.Controls.Add(Me.LabelX36)
        Me.Controls.Add(Me.TextBoxX36)
        Me.Controls.Add(Me.LabelX37)
        Me.Controls.Add(Me.TextBoxX26)
        Me.Controls.Add(Me.LabelX27)
        Me.Controls.Add(Me.TextBoxX24)
        Me.Controls.Add(Me.LabelX24)
        Me.Controls.Add(Me.TextBoxX18)
        Me.Controls.Add(Me.LabelX18)
        Me.Controls.Add(Me.Zeichen3)
        Me.Controls.Add(Me.LabelX12)
        Me.Controls.Add(Me.Zeichen1)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.LabelX26)
        Me.Controls.Add(Me.ReflectionLabel6)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Highlighter1.SetHighlightOnFocus(Me, True)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZeichen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "56"
        Me.TitleText = "<font color=""#FFFFFF"">Ersatzzeichen definieren</font>"
        Me.ResumeLayout(False)

    End Sub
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
    Friend WithEvents ReflectionLabel6 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Zeichen1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents TextBoxX24 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX18 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Zeichen3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TextBoxX27 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX28 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX29 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX30 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX31 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX31 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX32 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX32 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX33 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX33 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX34 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX34 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX35 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX35 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX36 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX36 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX37 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX26 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX4 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX5 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX6 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX7 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX8 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX9 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX10 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX11 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX13 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX14 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX15 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX16 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX17 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX19 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX20 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX21 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX22 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX23 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX25 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX37 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX38 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX38 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX39 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX39 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX40 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX40 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX41 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX66 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX67 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX67 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX68 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX68 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX69 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX69 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX70 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX70 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX71 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX56 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX57 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX57 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX58 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX58 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX59 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX59 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX60 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX60 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX61 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX61 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX62 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX62 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX63 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX63 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX64 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX64 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX65 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX65 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX66 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX46 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX47 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX47 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX48 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX48 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX49 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX49 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX50 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX50 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX51 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX51 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX52 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX52 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX53 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX53 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX54 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX54 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX55 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX55 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX56 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX41 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX42 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX42 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX43 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX43 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX44 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Zeichen4 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX45 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX46 As DevComponents.DotNetBar.LabelX
End Class
