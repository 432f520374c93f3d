' Stand-in for the DotNetBar component library (namespace DevComponents.DotNetBar.Controls), which
' cannot be had here. Only the types and members that the program calls, each built on the nearest
' Windows Forms type; style-only members only keep their value.
Imports DevComponents.DotNetBar

Namespace DevComponents.DotNetBar.Controls

    Public Enum eAlertPosition
        BottomRight = 1
    End Enum
    Public Enum eDesktopAlertColor
        Yellow = 1
    End Enum
    Public Enum eScrollBarVisibility
        Never = 1
    End Enum

    ''' <summary>The small button inside a TextBoxX.</summary>
    Public Class InputButtonSettings
        Private ReadOnly button As Button
        Private ReadOnly tip As New ToolTip
        Private tipText As String

        Friend Sub New(button As Button)
            Me.button = button
        End Sub

        Public Property Visible As Boolean
            Get
                Return button.Visible
            End Get
            Set(value As Boolean)
                button.Visible = value
            End Set
        End Property

        Public Property Tooltip As String
            Get
                Return tipText
            End Get
            Set(value As String)
                tipText = value
                tip.SetToolTip(button, value)
            End Set
        End Property
    End Class

    Public Class TextBoxX
        Inherits TextBox
        Private ReadOnly customButton As New Button With {.Text = "...", .Dock = DockStyle.Right, .Width = 22, .Visible = False, .Cursor = Cursors.Default}

        Public Event ButtonCustomClick As EventHandler
        Public ReadOnly Property Border As New ElementStyle
        Public ReadOnly Property ButtonCustom As InputButtonSettings
        Public Property DisabledBackColor As Color
        Public Property PreventEnterBeep As Boolean

        Public Sub New()
            ButtonCustom = New InputButtonSettings(customButton)
            Controls.Add(customButton)
            AddHandler customButton.Click, Sub(sender, e) RaiseEvent ButtonCustomClick(Me, e)
        End Sub
    End Class

    Public Class ListViewEx
        Inherits ListView
        Public ReadOnly Property Border As New ElementStyle
        Public Property DisabledBackColor As Color
    End Class

    Public Class ProgressBarX
        Inherits ProgressBar
        Public ReadOnly Property BackgroundStyle As New ElementStyle

        Public Property ProgressType As eProgressItemType
            Get
                Return If(Style = ProgressBarStyle.Marquee, eProgressItemType.Marquee, 0)
            End Get
            Set(value As eProgressItemType)
                Style = If(value = eProgressItemType.Marquee, ProgressBarStyle.Marquee, ProgressBarStyle.Blocks)
            End Set
        End Property
    End Class

    Public Class CheckBoxX
        Inherits CheckBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property CheckBoxStyle As eCheckBoxStyle
        Public Property CheckValue As Object
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class ReflectionLabel
        Inherits LabelX
    End Class

    Public Class ReflectionImage
        Inherits PictureBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

    Public Class SymbolBox
        Inherits Control
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Symbol As String
        Public Property SymbolColor As Color
        Public Property SymbolSet As eSymbolSet
    End Class

    Public Class Line
        Inherits Control

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using pen As New Pen(ForeColor)
                e.Graphics.DrawLine(pen, 0, Height \ 2, Width, Height \ 2)
            End Using
        End Sub
    End Class

    Public Class PageSliderPage
        Inherits Panel
    End Class

    ''' <summary>Shows its selected page alone; the pages count in the order they were added.</summary>
    Public Class PageSlider
        Inherits Panel
        Private ReadOnly pages As New List(Of PageSliderPage)
        Private selected As PageSliderPage

        Public Property ScrollBarVisibility As eScrollBarVisibility

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim page = TryCast(e.Control, PageSliderPage)
            If page Is Nothing Then Return
            page.Dock = DockStyle.Fill
            pages.Add(page)
            If selected Is Nothing Then selected = page
            ShowSelected()
        End Sub

        Public Property SelectedPage As PageSliderPage
            Get
                Return selected
            End Get
            Set(value As PageSliderPage)
                selected = value
                ShowSelected()
            End Set
        End Property

        Public Property SelectedPageIndex As Integer
            Get
                Return pages.IndexOf(selected)
            End Get
            Set(value As Integer)
                SelectedPage = pages(value)
            End Set
        End Property

        Private Sub ShowSelected()
            For Each page In pages
                page.Visible = page Is selected
            Next
        End Sub
    End Class

    ''' <summary>A small window at a corner of the screen that closes after its time-out.</summary>
    Public Class DesktopAlert
        Public Shared Property AlertPosition As eAlertPosition
        Public Shared Property AlertColor As eDesktopAlertColor
        Public Shared Property AutoCloseTimeOut As Integer = 6
        Public Shared Property TextMarkupEnabled As Boolean

        Public Shared Sub Show(text As String, image As Image)
            Dim alert As New Form With {.FormBorderStyle = FormBorderStyle.None, .ShowInTaskbar = False, .TopMost = True,
                .StartPosition = FormStartPosition.Manual, .Size = New Size(320, 90), .BackColor = Color.LightYellow}
            alert.Controls.Add(New Label With {.Text = If(TextMarkupEnabled, Plain(text), text), .Image = image,
                .ImageAlign = ContentAlignment.MiddleLeft, .TextAlign = ContentAlignment.MiddleCenter, .Dock = DockStyle.Fill})
            Dim area = Screen.PrimaryScreen.WorkingArea
            alert.Location = New Point(area.Right - alert.Width - 8, area.Bottom - alert.Height - 8)
            Dim timer As New Timer With {.Interval = AutoCloseTimeOut * 1000}
            AddHandler timer.Tick, Sub()
                                       timer.Dispose()
                                       alert.Close()
                                   End Sub
            alert.Show()
            timer.Start()
        End Sub
    End Class

End Namespace
