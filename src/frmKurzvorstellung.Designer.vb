<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKurzvorstellung
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKurzvorstellung))
        Me.PageSlider1 = New DevComponents.DotNetBar.Controls.PageSlider()
        Me.PageSliderPage3 = New DevComponents.DotNetBar.Controls.PageSliderPage()
        Me.SymbolBox15 = New DevComponents.DotNetBar.Controls.SymbolBox()
        Me.ReflectionLabel4 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.PageSliderPage1 = New DevComponents.DotNetBar.Controls.PageSliderPage()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.SymbolBox14 = New DevComponents.DotNetBar.Controls.SymbolBox()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.SymbolBox6 = New DevComponents.DotNetBar.Controls.SymbolBox()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.SymbolBox5 = New DevComponents.DotNetBar.Controls.SymbolBox()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.SymbolBox4 = New DevComponents.DotNetBar.Controls.SymbolBox()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.SymbolBox3 = New DevComponents.DotNetBar.Controls.SymbolBox()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.SymbolBox2 = New DevComponents.DotNetBar.Controls.SymbolBox()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.SymbolBox1 = New DevComponents.DotNetBar.Controls.SymbolBox()
        Me.ReflectionLabel1 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.PageSliderPage2 = New DevComponents.DotNetBar.Controls.PageSliderPage()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.SymbolBox10 = New DevComponents.DotNetBar.Controls.SymbolBox()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.SymbolBox9 = New DevComponents.DotNetBar.Controls.SymbolBox()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.SymbolBox8 = New DevComponents.DotNetBar.Controls.SymbolBox()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.SymbolBox7 = New DevComponents.DotNetBar.Controls.SymbolBox()
        Me.ReflectionLabel2 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.PageSliderPage4 = New DevComponents.DotNetBar.Controls.PageSliderPage()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.SymbolBox13 = New DevComponents.DotNetBar.Controls.SymbolBox()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.SymbolBox12 = New DevComponents.DotNetBar.Controls.SymbolBox()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.SymbolBox11 = New DevComponents.DotNetBar.Controls.SymbolBox()
        Me.ReflectionLabel3 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.PageSliderPage5 = New DevComponents.DotNetBar.Controls.PageSliderPage()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.ReflectionLabel5 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.PageSliderPage6 = New DevComponents.DotNetBar.Controls.PageSliderPage()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.ReflectionLabel6 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.PageSliderPage7 = New DevComponents.DotNetBar.Controls.PageSliderPage()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.ReflectionLabel7 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.PageSlider1.SuspendLayout()
        Me.PageSliderPage3.SuspendLayout()
        Me.PageSliderPage1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageSliderPage2.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageSliderPage4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageSliderPage5.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageSliderPage6.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageSliderPage7.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PageSlider1
        '
        Me.PageSlider1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PageSlider1.Controls.Add(Me.PageSliderPage3)
        Me.PageSlider1.Controls.Add(Me.PageSliderPage1)
        Me.PageSlider1.Controls.Add(Me.PageSliderPage2)
        Me.PageSlider1.Controls.Add(Me.PageSliderPage4)
        Me.PageSlider1.Controls.Add(Me.PageSliderPage5)
        Me.PageSlider1.Controls.Add(Me.PageSliderPage6)
        Me.PageSlider1.Controls.Add(Me.PageSliderPage7)
        Me.PageSlider1.ForeColor = System.Drawing.Color.Black
        Me.PageSlider1.Location = New System.Drawing.Point(-3, 2)
        Me.PageSlider1.Name = "PageSlider1"
        Me.PageSlider1.ScrollBarVisibility = DevComponents.DotNetBar.Controls.eScrollBarVisibility.Never
        Me.PageSlider1.SelectedPage = Me.PageSliderPage3
        Me.PageSlider1.Size = New System.Drawing.Size(656, 374)
        Me.PageSlider1.TabIndex = 0
        Me.PageSlider1.Text = "PageSlider1"
        '
        'PageSliderPage3
        '
        Me.PageSliderPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PageSliderPage3.Controls.Add(Me.SymbolBox15)
        Me.PageSliderPage3.Controls.Add(Me.ReflectionLabel4)
        Me.PageSliderPage3.Controls.Add(Me.LabelX22)
        Me.PageSliderPage3.ForeColor = System.Drawing.Color.Black
        Me.PageSliderPage3.Location = New System.Drawing.Point(4, 8)
        Me.PageSliderPage3.Name = "PageSliderPage3"
        Me.PageSliderPage3.Size = New System.Drawing.Size(550, 362)
        Me.PageSliderPage3.TabIndex = 5
        '
        'SymbolBox15
        '
        Me.SymbolBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SymbolBox15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SymbolBox15.ForeColor = System.Drawing.Color.Black
        Me.SymbolBox15.Location = New System.Drawing.Point(245, 292)
        Me.SymbolBox15.Name = "SymbolBox15"
        Me.SymbolBox15.Size = New System.Drawing.Size(55, 55)
        Me.SymbolBox15.Symbol = "59378"
        Me.SymbolBox15.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SymbolBox15.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SymbolBox15.TabIndex = 36
        Me.SymbolBox15.Text = "SymbolBox15"
        '
        'ReflectionLabel4
        '
        Me.ReflectionLabel4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ReflectionLabel4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel4.ForeColor = System.Drawing.Color.Black
        Me.ReflectionLabel4.Location = New System.Drawing.Point(10, 14)
        Me.ReflectionLabel4.Name = "ReflectionLabel4"
        Me.ReflectionLabel4.Size = New System.Drawing.Size(318, 58)
        Me.ReflectionLabel4.TabIndex = 35
        Me.ReflectionLabel4.Text = "<b><font size=" & Global.Microsoft.VisualBasic.ChrW(34) & "+6" & Global.Microsoft.VisualBasic.ChrW(34) & "><font color=" & Global.Microsoft.VisualBasic.ChrW(34) & "#B02B2C" & Global.Microsoft.VisualBasic.ChrW(34) & ">Herzlich willko" & _
    "mmen</font></font></b>"
        '
        'LabelX22
        '
        Me.LabelX22.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.ForeColor = System.Drawing.Color.Black
        Me.LabelX22.Location = New System.Drawing.Point(10, 78)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(524, 208)
        Me.LabelX22.TabIndex = 34
        Me.LabelX22.Text = resources.GetString("LabelX22.Text")
        Me.LabelX22.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX22.WordWrap = True
        '
        'PageSliderPage1
        '
        Me.PageSliderPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PageSliderPage1.Controls.Add(Me.PictureBox3)
        Me.PageSliderPage1.Controls.Add(Me.LabelX21)
        Me.PageSliderPage1.Controls.Add(Me.SymbolBox14)
        Me.PageSliderPage1.Controls.Add(Me.LabelX13)
        Me.PageSliderPage1.Controls.Add(Me.SymbolBox6)
        Me.PageSliderPage1.Controls.Add(Me.LabelX12)
        Me.PageSliderPage1.Controls.Add(Me.SymbolBox5)
        Me.PageSliderPage1.Controls.Add(Me.LabelX11)
        Me.PageSliderPage1.Controls.Add(Me.SymbolBox4)
        Me.PageSliderPage1.Controls.Add(Me.LabelX10)
        Me.PageSliderPage1.Controls.Add(Me.SymbolBox3)
        Me.PageSliderPage1.Controls.Add(Me.LabelX9)
        Me.PageSliderPage1.Controls.Add(Me.SymbolBox2)
        Me.PageSliderPage1.Controls.Add(Me.LabelX8)
        Me.PageSliderPage1.Controls.Add(Me.SymbolBox1)
        Me.PageSliderPage1.Controls.Add(Me.ReflectionLabel1)
        Me.PageSliderPage1.ForeColor = System.Drawing.Color.Black
        Me.PageSliderPage1.Location = New System.Drawing.Point(602, 8)
        Me.PageSliderPage1.Name = "PageSliderPage1"
        Me.PageSliderPage1.Size = New System.Drawing.Size(550, 362)
        Me.PageSliderPage1.TabIndex = 3
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox3.ForeColor = System.Drawing.Color.Black
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(69, 126)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(118, 128)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 51
        Me.PictureBox3.TabStop = False
        '
        'LabelX21
        '
        Me.LabelX21.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.ForeColor = System.Drawing.Color.Black
        Me.LabelX21.Location = New System.Drawing.Point(295, 252)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(199, 48)
        Me.LabelX21.TabIndex = 50
        Me.LabelX21.Text = "Textübergabe an E-Mail, Zwischenablage, Editor, NotePad und Word möglich"
        Me.LabelX21.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX21.WordWrap = True
        '
        'SymbolBox14
        '
        Me.SymbolBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SymbolBox14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SymbolBox14.ForeColor = System.Drawing.Color.Black
        Me.SymbolBox14.Location = New System.Drawing.Point(258, 252)
        Me.SymbolBox14.Name = "SymbolBox14"
        Me.SymbolBox14.Size = New System.Drawing.Size(23, 23)
        Me.SymbolBox14.Symbol = "58826"
        Me.SymbolBox14.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SymbolBox14.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SymbolBox14.TabIndex = 49
        Me.SymbolBox14.Text = "SymbolBox14"
        '
        'LabelX13
        '
        Me.LabelX13.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.ForeColor = System.Drawing.Color.Black
        Me.LabelX13.Location = New System.Drawing.Point(295, 301)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(187, 23)
        Me.LabelX13.TabIndex = 48
        Me.LabelX13.Text = "Eigenes Dateiformat <b>*.svCrypttext</b>"
        '
        'SymbolBox6
        '
        Me.SymbolBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SymbolBox6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SymbolBox6.ForeColor = System.Drawing.Color.Black
        Me.SymbolBox6.Location = New System.Drawing.Point(258, 301)
        Me.SymbolBox6.Name = "SymbolBox6"
        Me.SymbolBox6.Size = New System.Drawing.Size(23, 23)
        Me.SymbolBox6.Symbol = "58826"
        Me.SymbolBox6.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SymbolBox6.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SymbolBox6.TabIndex = 47
        Me.SymbolBox6.Text = "SymbolBox6"
        '
        'LabelX12
        '
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.ForeColor = System.Drawing.Color.Black
        Me.LabelX12.Location = New System.Drawing.Point(295, 218)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(169, 23)
        Me.LabelX12.TabIndex = 46
        Me.LabelX12.Text = "Öffnen und Speichern der Texte"
        '
        'SymbolBox5
        '
        Me.SymbolBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SymbolBox5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SymbolBox5.ForeColor = System.Drawing.Color.Black
        Me.SymbolBox5.Location = New System.Drawing.Point(258, 218)
        Me.SymbolBox5.Name = "SymbolBox5"
        Me.SymbolBox5.Size = New System.Drawing.Size(23, 23)
        Me.SymbolBox5.Symbol = "58826"
        Me.SymbolBox5.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SymbolBox5.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SymbolBox5.TabIndex = 45
        Me.SymbolBox5.Text = "SymbolBox5"
        '
        'LabelX11
        '
        Me.LabelX11.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.ForeColor = System.Drawing.Color.Black
        Me.LabelX11.Location = New System.Drawing.Point(295, 126)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(199, 23)
        Me.LabelX11.TabIndex = 44
        Me.LabelX11.Text = "2fache 256-BIT AES Verschlüsselung"
        '
        'SymbolBox4
        '
        Me.SymbolBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SymbolBox4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SymbolBox4.ForeColor = System.Drawing.Color.Black
        Me.SymbolBox4.Location = New System.Drawing.Point(258, 126)
        Me.SymbolBox4.Name = "SymbolBox4"
        Me.SymbolBox4.Size = New System.Drawing.Size(23, 23)
        Me.SymbolBox4.Symbol = "58826"
        Me.SymbolBox4.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SymbolBox4.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SymbolBox4.TabIndex = 43
        Me.SymbolBox4.Text = "SymbolBox4"
        '
        'LabelX10
        '
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.ForeColor = System.Drawing.Color.Black
        Me.LabelX10.Location = New System.Drawing.Point(295, 97)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(169, 23)
        Me.LabelX10.TabIndex = 42
        Me.LabelX10.Text = "256-Bit AES Verschlüsselung"
        '
        'SymbolBox3
        '
        Me.SymbolBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SymbolBox3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SymbolBox3.ForeColor = System.Drawing.Color.Black
        Me.SymbolBox3.Location = New System.Drawing.Point(258, 97)
        Me.SymbolBox3.Name = "SymbolBox3"
        Me.SymbolBox3.Size = New System.Drawing.Size(23, 23)
        Me.SymbolBox3.Symbol = "58826"
        Me.SymbolBox3.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SymbolBox3.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SymbolBox3.TabIndex = 41
        Me.SymbolBox3.Text = "SymbolBox3"
        '
        'LabelX9
        '
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.ForeColor = System.Drawing.Color.Black
        Me.LabelX9.Location = New System.Drawing.Point(295, 187)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(187, 23)
        Me.LabelX9.TabIndex = 40
        Me.LabelX9.Text = "Verschlüsselten Text entschlüsseln"
        '
        'SymbolBox2
        '
        Me.SymbolBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SymbolBox2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SymbolBox2.ForeColor = System.Drawing.Color.Black
        Me.SymbolBox2.Location = New System.Drawing.Point(258, 187)
        Me.SymbolBox2.Name = "SymbolBox2"
        Me.SymbolBox2.Size = New System.Drawing.Size(23, 23)
        Me.SymbolBox2.Symbol = "58826"
        Me.SymbolBox2.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SymbolBox2.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SymbolBox2.TabIndex = 39
        Me.SymbolBox2.Text = "SymbolBox2"
        '
        'LabelX8
        '
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.ForeColor = System.Drawing.Color.Black
        Me.LabelX8.Location = New System.Drawing.Point(295, 155)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(169, 23)
        Me.LabelX8.TabIndex = 38
        Me.LabelX8.Text = "Beliebigen Text verschlüsseln"
        '
        'SymbolBox1
        '
        Me.SymbolBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SymbolBox1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SymbolBox1.ForeColor = System.Drawing.Color.Black
        Me.SymbolBox1.Location = New System.Drawing.Point(258, 155)
        Me.SymbolBox1.Name = "SymbolBox1"
        Me.SymbolBox1.Size = New System.Drawing.Size(23, 23)
        Me.SymbolBox1.Symbol = "58826"
        Me.SymbolBox1.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SymbolBox1.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SymbolBox1.TabIndex = 37
        Me.SymbolBox1.Text = "SymbolBox1"
        '
        'ReflectionLabel1
        '
        Me.ReflectionLabel1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ReflectionLabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel1.ForeColor = System.Drawing.Color.Black
        Me.ReflectionLabel1.Location = New System.Drawing.Point(10, 14)
        Me.ReflectionLabel1.Name = "ReflectionLabel1"
        Me.ReflectionLabel1.Size = New System.Drawing.Size(454, 58)
        Me.ReflectionLabel1.TabIndex = 36
        Me.ReflectionLabel1.Text = "<b><font size=" & Global.Microsoft.VisualBasic.ChrW(34) & "+6" & Global.Microsoft.VisualBasic.ChrW(34) & "><font color=" & Global.Microsoft.VisualBasic.ChrW(34) & "#B02B2C" & Global.Microsoft.VisualBasic.ChrW(34) & ">Textverschlüsselung " & _
    "mit 2fachem 256-Bit AES</font></font></b>"
        '
        'PageSliderPage2
        '
        Me.PageSliderPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PageSliderPage2.Controls.Add(Me.PictureBox4)
        Me.PageSliderPage2.Controls.Add(Me.LabelX17)
        Me.PageSliderPage2.Controls.Add(Me.SymbolBox10)
        Me.PageSliderPage2.Controls.Add(Me.LabelX16)
        Me.PageSliderPage2.Controls.Add(Me.SymbolBox9)
        Me.PageSliderPage2.Controls.Add(Me.LabelX15)
        Me.PageSliderPage2.Controls.Add(Me.SymbolBox8)
        Me.PageSliderPage2.Controls.Add(Me.LabelX14)
        Me.PageSliderPage2.Controls.Add(Me.SymbolBox7)
        Me.PageSliderPage2.Controls.Add(Me.ReflectionLabel2)
        Me.PageSliderPage2.ForeColor = System.Drawing.Color.Black
        Me.PageSliderPage2.Location = New System.Drawing.Point(1200, 8)
        Me.PageSliderPage2.Name = "PageSliderPage2"
        Me.PageSliderPage2.Size = New System.Drawing.Size(550, 362)
        Me.PageSliderPage2.TabIndex = 4
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox4.ForeColor = System.Drawing.Color.Black
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(76, 126)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(118, 128)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 46
        Me.PictureBox4.TabStop = False
        '
        'LabelX17
        '
        Me.LabelX17.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.ForeColor = System.Drawing.Color.Black
        Me.LabelX17.Location = New System.Drawing.Point(282, 216)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(169, 23)
        Me.LabelX17.TabIndex = 45
        Me.LabelX17.Text = "Eigenes Dateiformat <b>*.svCrypt</b>"
        '
        'SymbolBox10
        '
        Me.SymbolBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SymbolBox10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SymbolBox10.ForeColor = System.Drawing.Color.Black
        Me.SymbolBox10.Location = New System.Drawing.Point(245, 216)
        Me.SymbolBox10.Name = "SymbolBox10"
        Me.SymbolBox10.Size = New System.Drawing.Size(23, 23)
        Me.SymbolBox10.Symbol = "58826"
        Me.SymbolBox10.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SymbolBox10.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SymbolBox10.TabIndex = 44
        Me.SymbolBox10.Text = "SymbolBox10"
        '
        'LabelX16
        '
        Me.LabelX16.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.ForeColor = System.Drawing.Color.Black
        Me.LabelX16.Location = New System.Drawing.Point(282, 184)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(222, 23)
        Me.LabelX16.TabIndex = 43
        Me.LabelX16.Text = "Entschlüsseln einer verschlüsselten Datei"
        '
        'SymbolBox9
        '
        Me.SymbolBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SymbolBox9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SymbolBox9.ForeColor = System.Drawing.Color.Black
        Me.SymbolBox9.Location = New System.Drawing.Point(245, 184)
        Me.SymbolBox9.Name = "SymbolBox9"
        Me.SymbolBox9.Size = New System.Drawing.Size(23, 23)
        Me.SymbolBox9.Symbol = "58826"
        Me.SymbolBox9.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SymbolBox9.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SymbolBox9.TabIndex = 42
        Me.SymbolBox9.Text = "SymbolBox9"
        '
        'LabelX15
        '
        Me.LabelX15.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.ForeColor = System.Drawing.Color.Black
        Me.LabelX15.Location = New System.Drawing.Point(282, 155)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(189, 23)
        Me.LabelX15.TabIndex = 41
        Me.LabelX15.Text = "Verschlüsselung beliebiger Dateien"
        '
        'SymbolBox8
        '
        Me.SymbolBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SymbolBox8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SymbolBox8.ForeColor = System.Drawing.Color.Black
        Me.SymbolBox8.Location = New System.Drawing.Point(245, 155)
        Me.SymbolBox8.Name = "SymbolBox8"
        Me.SymbolBox8.Size = New System.Drawing.Size(23, 23)
        Me.SymbolBox8.Symbol = "58826"
        Me.SymbolBox8.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SymbolBox8.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SymbolBox8.TabIndex = 40
        Me.SymbolBox8.Text = "SymbolBox8"
        '
        'LabelX14
        '
        Me.LabelX14.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.ForeColor = System.Drawing.Color.Black
        Me.LabelX14.Location = New System.Drawing.Point(282, 126)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(169, 23)
        Me.LabelX14.TabIndex = 39
        Me.LabelX14.Text = "256-Bit AES Verschlüsselung"
        '
        'SymbolBox7
        '
        Me.SymbolBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SymbolBox7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SymbolBox7.ForeColor = System.Drawing.Color.Black
        Me.SymbolBox7.Location = New System.Drawing.Point(245, 126)
        Me.SymbolBox7.Name = "SymbolBox7"
        Me.SymbolBox7.Size = New System.Drawing.Size(23, 23)
        Me.SymbolBox7.Symbol = "58826"
        Me.SymbolBox7.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SymbolBox7.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SymbolBox7.TabIndex = 38
        Me.SymbolBox7.Text = "SymbolBox7"
        '
        'ReflectionLabel2
        '
        Me.ReflectionLabel2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ReflectionLabel2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel2.ForeColor = System.Drawing.Color.Black
        Me.ReflectionLabel2.Location = New System.Drawing.Point(10, 14)
        Me.ReflectionLabel2.Name = "ReflectionLabel2"
        Me.ReflectionLabel2.Size = New System.Drawing.Size(454, 58)
        Me.ReflectionLabel2.TabIndex = 37
        Me.ReflectionLabel2.Text = "<b><font size=" & Global.Microsoft.VisualBasic.ChrW(34) & "+6" & Global.Microsoft.VisualBasic.ChrW(34) & "><font color=" & Global.Microsoft.VisualBasic.ChrW(34) & "#B02B2C" & Global.Microsoft.VisualBasic.ChrW(34) & ">256-Bit AES D" & _
    "ateiverschlüsselung</font></font></b>"
        '
        'PageSliderPage4
        '
        Me.PageSliderPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PageSliderPage4.Controls.Add(Me.LabelX1)
        Me.PageSliderPage4.Controls.Add(Me.PictureBox2)
        Me.PageSliderPage4.Controls.Add(Me.PictureBox1)
        Me.PageSliderPage4.Controls.Add(Me.LabelX20)
        Me.PageSliderPage4.Controls.Add(Me.SymbolBox13)
        Me.PageSliderPage4.Controls.Add(Me.LabelX19)
        Me.PageSliderPage4.Controls.Add(Me.SymbolBox12)
        Me.PageSliderPage4.Controls.Add(Me.LabelX18)
        Me.PageSliderPage4.Controls.Add(Me.SymbolBox11)
        Me.PageSliderPage4.Controls.Add(Me.ReflectionLabel3)
        Me.PageSliderPage4.ForeColor = System.Drawing.Color.Black
        Me.PageSliderPage4.Location = New System.Drawing.Point(1798, 8)
        Me.PageSliderPage4.Name = "PageSliderPage4"
        Me.PageSliderPage4.Size = New System.Drawing.Size(550, 362)
        Me.PageSliderPage4.TabIndex = 6
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.ForeColor = System.Drawing.Color.Black
        Me.LabelX1.Location = New System.Drawing.Point(257, 279)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(39, 23)
        Me.LabelX1.TabIndex = 47
        Me.LabelX1.Text = "<p align=" & Global.Microsoft.VisualBasic.ChrW(34) & "center" & Global.Microsoft.VisualBasic.ChrW(34) & ">=" & Global.Microsoft.VisualBasic.ChrW(61) & Global.Microsoft.VisualBasic.ChrW(62) & "</p>"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox2.ForeColor = System.Drawing.Color.Black
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(101, 208)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(150, 150)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 46
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox1.ForeColor = System.Drawing.Color.Black
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(302, 208)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 150)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 45
        Me.PictureBox1.TabStop = False
        '
        'LabelX20
        '
        Me.LabelX20.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.ForeColor = System.Drawing.Color.Black
        Me.LabelX20.Location = New System.Drawing.Point(199, 157)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(191, 23)
        Me.LabelX20.TabIndex = 44
        Me.LabelX20.Text = "Schnellschutz ohne Passwort"
        '
        'SymbolBox13
        '
        Me.SymbolBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SymbolBox13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SymbolBox13.ForeColor = System.Drawing.Color.Black
        Me.SymbolBox13.Location = New System.Drawing.Point(162, 157)
        Me.SymbolBox13.Name = "SymbolBox13"
        Me.SymbolBox13.Size = New System.Drawing.Size(23, 23)
        Me.SymbolBox13.Symbol = "58826"
        Me.SymbolBox13.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SymbolBox13.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SymbolBox13.TabIndex = 43
        Me.SymbolBox13.Text = "SymbolBox13"
        '
        'LabelX19
        '
        Me.LabelX19.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.ForeColor = System.Drawing.Color.Black
        Me.LabelX19.Location = New System.Drawing.Point(199, 128)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(191, 23)
        Me.LabelX19.TabIndex = 42
        Me.LabelX19.Text = "Freigeben eines gesch. Ordners"
        '
        'SymbolBox12
        '
        Me.SymbolBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SymbolBox12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SymbolBox12.ForeColor = System.Drawing.Color.Black
        Me.SymbolBox12.Location = New System.Drawing.Point(162, 128)
        Me.SymbolBox12.Name = "SymbolBox12"
        Me.SymbolBox12.Size = New System.Drawing.Size(23, 23)
        Me.SymbolBox12.Symbol = "58826"
        Me.SymbolBox12.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SymbolBox12.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SymbolBox12.TabIndex = 41
        Me.SymbolBox12.Text = "SymbolBox12"
        '
        'LabelX18
        '
        Me.LabelX18.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.ForeColor = System.Drawing.Color.Black
        Me.LabelX18.Location = New System.Drawing.Point(199, 97)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(191, 23)
        Me.LabelX18.TabIndex = 40
        Me.LabelX18.Text = "Schützen eines beliebigen Ordners"
        '
        'SymbolBox11
        '
        Me.SymbolBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SymbolBox11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SymbolBox11.ForeColor = System.Drawing.Color.Black
        Me.SymbolBox11.Location = New System.Drawing.Point(162, 97)
        Me.SymbolBox11.Name = "SymbolBox11"
        Me.SymbolBox11.Size = New System.Drawing.Size(23, 23)
        Me.SymbolBox11.Symbol = "58826"
        Me.SymbolBox11.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SymbolBox11.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SymbolBox11.TabIndex = 39
        Me.SymbolBox11.Text = "SymbolBox11"
        '
        'ReflectionLabel3
        '
        Me.ReflectionLabel3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ReflectionLabel3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel3.ForeColor = System.Drawing.Color.Black
        Me.ReflectionLabel3.Location = New System.Drawing.Point(14, 10)
        Me.ReflectionLabel3.Name = "ReflectionLabel3"
        Me.ReflectionLabel3.Size = New System.Drawing.Size(454, 58)
        Me.ReflectionLabel3.TabIndex = 38
        Me.ReflectionLabel3.Text = "<b><font size=" & Global.Microsoft.VisualBasic.ChrW(34) & "+6" & Global.Microsoft.VisualBasic.ChrW(34) & "><font color=" & Global.Microsoft.VisualBasic.ChrW(34) & "#B02B2C" & Global.Microsoft.VisualBasic.ChrW(34) & ">Ordner schütz" & _
    "en</font></font></b>"
        '
        'PageSliderPage5
        '
        Me.PageSliderPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PageSliderPage5.Controls.Add(Me.PictureBox6)
        Me.PageSliderPage5.Controls.Add(Me.LabelX2)
        Me.PageSliderPage5.Controls.Add(Me.ReflectionLabel5)
        Me.PageSliderPage5.ForeColor = System.Drawing.Color.Black
        Me.PageSliderPage5.Location = New System.Drawing.Point(2396, 8)
        Me.PageSliderPage5.Name = "PageSliderPage5"
        Me.PageSliderPage5.Size = New System.Drawing.Size(550, 362)
        Me.PageSliderPage5.TabIndex = 7
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox6.ForeColor = System.Drawing.Color.Black
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(48, 123)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(434, 235)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 41
        Me.PictureBox6.TabStop = False
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.ForeColor = System.Drawing.Color.Black
        Me.LabelX2.Location = New System.Drawing.Point(11, 78)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(524, 53)
        Me.LabelX2.TabIndex = 40
        Me.LabelX2.Text = resources.GetString("LabelX2.Text")
        Me.LabelX2.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX2.WordWrap = True
        '
        'ReflectionLabel5
        '
        Me.ReflectionLabel5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ReflectionLabel5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel5.ForeColor = System.Drawing.Color.Black
        Me.ReflectionLabel5.Location = New System.Drawing.Point(14, 10)
        Me.ReflectionLabel5.Name = "ReflectionLabel5"
        Me.ReflectionLabel5.Size = New System.Drawing.Size(454, 58)
        Me.ReflectionLabel5.TabIndex = 39
        Me.ReflectionLabel5.Text = "<b><font size=" & Global.Microsoft.VisualBasic.ChrW(34) & "+6" & Global.Microsoft.VisualBasic.ChrW(34) & "><font color=" & Global.Microsoft.VisualBasic.ChrW(34) & "#B02B2C" & Global.Microsoft.VisualBasic.ChrW(34) & ">Text im Bild</fo" & _
    "nt></font></b>"
        '
        'PageSliderPage6
        '
        Me.PageSliderPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PageSliderPage6.Controls.Add(Me.PictureBox5)
        Me.PageSliderPage6.Controls.Add(Me.LabelX3)
        Me.PageSliderPage6.Controls.Add(Me.ReflectionLabel6)
        Me.PageSliderPage6.ForeColor = System.Drawing.Color.Black
        Me.PageSliderPage6.Location = New System.Drawing.Point(2994, 8)
        Me.PageSliderPage6.Name = "PageSliderPage6"
        Me.PageSliderPage6.Size = New System.Drawing.Size(550, 362)
        Me.PageSliderPage6.TabIndex = 8
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox5.ForeColor = System.Drawing.Color.Black
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(86, 150)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(382, 197)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 43
        Me.PictureBox5.TabStop = False
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.ForeColor = System.Drawing.Color.Black
        Me.LabelX3.Location = New System.Drawing.Point(11, 78)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(524, 53)
        Me.LabelX3.TabIndex = 42
        Me.LabelX3.Text = resources.GetString("LabelX3.Text")
        Me.LabelX3.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX3.WordWrap = True
        '
        'ReflectionLabel6
        '
        Me.ReflectionLabel6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ReflectionLabel6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel6.ForeColor = System.Drawing.Color.Black
        Me.ReflectionLabel6.Location = New System.Drawing.Point(14, 10)
        Me.ReflectionLabel6.Name = "ReflectionLabel6"
        Me.ReflectionLabel6.Size = New System.Drawing.Size(454, 58)
        Me.ReflectionLabel6.TabIndex = 41
        Me.ReflectionLabel6.Text = "<b><font size=" & Global.Microsoft.VisualBasic.ChrW(34) & "+6" & Global.Microsoft.VisualBasic.ChrW(34) & "><font color=" & Global.Microsoft.VisualBasic.ChrW(34) & "#B02B2C" & Global.Microsoft.VisualBasic.ChrW(34) & ">Datei-Schredder</" & _
    "font></font></b>"
        '
        'PageSliderPage7
        '
        Me.PageSliderPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PageSliderPage7.Controls.Add(Me.PictureBox7)
        Me.PageSliderPage7.Controls.Add(Me.LabelX4)
        Me.PageSliderPage7.Controls.Add(Me.ReflectionLabel7)
        Me.PageSliderPage7.ForeColor = System.Drawing.Color.Black
        Me.PageSliderPage7.Location = New System.Drawing.Point(3592, 8)
        Me.PageSliderPage7.Name = "PageSliderPage7"
        Me.PageSliderPage7.Size = New System.Drawing.Size(550, 362)
        Me.PageSliderPage7.TabIndex = 9
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox7.ForeColor = System.Drawing.Color.Black
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(11, 78)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(244, 163)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 45
        Me.PictureBox7.TabStop = False
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.ForeColor = System.Drawing.Color.Black
        Me.LabelX4.Location = New System.Drawing.Point(261, 78)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(274, 235)
        Me.LabelX4.TabIndex = 44
        Me.LabelX4.Text = resources.GetString("LabelX4.Text")
        Me.LabelX4.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX4.WordWrap = True
        '
        'ReflectionLabel7
        '
        Me.ReflectionLabel7.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ReflectionLabel7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel7.ForeColor = System.Drawing.Color.Black
        Me.ReflectionLabel7.Location = New System.Drawing.Point(14, 10)
        Me.ReflectionLabel7.Name = "ReflectionLabel7"
        Me.ReflectionLabel7.Size = New System.Drawing.Size(454, 58)
        Me.ReflectionLabel7.TabIndex = 43
        Me.ReflectionLabel7.Text = "<b><font size=" & Global.Microsoft.VisualBasic.ChrW(34) & "+6" & Global.Microsoft.VisualBasic.ChrW(34) & "><font color=" & Global.Microsoft.VisualBasic.ChrW(34) & "#B02B2C" & Global.Microsoft.VisualBasic.ChrW(34) & ">Passwort Genera" & _
    "tor</font></font></b>"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX1.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.ButtonX1.Location = New System.Drawing.Point(528, 381)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(113, 41)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.Symbol = "58133"
        Me.ButtonX1.SymbolColor = System.Drawing.Color.Green
        Me.ButtonX1.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX1.SymbolSize = 18.0!
        Me.ButtonX1.TabIndex = 1
        Me.ButtonX1.Text = "&Weiter"
        Me.ButtonX1.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Right
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX2.Location = New System.Drawing.Point(397, 381)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(113, 41)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.Symbol = "58132"
        Me.ButtonX2.SymbolColor = System.Drawing.Color.Green
        Me.ButtonX2.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX2.SymbolSize = 18.0!
        Me.ButtonX2.TabIndex = 2
        Me.ButtonX2.Text = "&Zurück"
        Me.ButtonX2.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX3.Location = New System.Drawing.Point(12, 381)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(113, 41)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX3.TabIndex = 3
        Me.ButtonX3.Text = "&Abbrechen"
        '
        'frmKurzvorstellung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(653, 429)
        Me.Controls.Add(Me.ButtonX3)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.PageSlider1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmKurzvorstellung"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TitleText = "<font color=" & Global.Microsoft.VisualBasic.ChrW(34) & "#FFFFFF" & Global.Microsoft.VisualBasic.ChrW(34) & ">Kurzvorstellung</font>"
        Me.PageSlider1.ResumeLayout(False)
        Me.PageSliderPage3.ResumeLayout(False)
        Me.PageSliderPage1.ResumeLayout(False)
        Me.PageSliderPage1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageSliderPage2.ResumeLayout(False)
        Me.PageSliderPage2.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageSliderPage4.ResumeLayout(False)
        Me.PageSliderPage4.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageSliderPage5.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageSliderPage6.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageSliderPage7.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PageSlider1 As DevComponents.DotNetBar.Controls.PageSlider
    Friend WithEvents PageSliderPage3 As DevComponents.DotNetBar.Controls.PageSliderPage
    Friend WithEvents PageSliderPage1 As DevComponents.DotNetBar.Controls.PageSliderPage
    Friend WithEvents PageSliderPage2 As DevComponents.DotNetBar.Controls.PageSliderPage
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ReflectionLabel4 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents ReflectionLabel1 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SymbolBox14 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SymbolBox6 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SymbolBox5 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SymbolBox4 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SymbolBox3 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SymbolBox2 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SymbolBox1 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents ReflectionLabel2 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SymbolBox10 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SymbolBox9 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SymbolBox8 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SymbolBox7 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents PageSliderPage4 As DevComponents.DotNetBar.Controls.PageSliderPage
    Friend WithEvents ReflectionLabel3 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SymbolBox13 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SymbolBox12 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SymbolBox11 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents SymbolBox15 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents PageSliderPage5 As DevComponents.DotNetBar.Controls.PageSliderPage
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ReflectionLabel5 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents PageSliderPage6 As DevComponents.DotNetBar.Controls.PageSliderPage
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ReflectionLabel6 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PageSliderPage7 As DevComponents.DotNetBar.Controls.PageSliderPage
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ReflectionLabel7 As DevComponents.DotNetBar.Controls.ReflectionLabel
End Class
