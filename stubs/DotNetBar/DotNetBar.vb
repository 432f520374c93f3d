' Stand-in for the DotNetBar component library (namespace DevComponents.DotNetBar), which cannot be
' had here. Only the types and members that the program calls, each built on the nearest Windows
' Forms type; style-only members (colours, corner types, styles, symbols) only keep their value.
Imports System.ComponentModel
Imports System.Text.RegularExpressions

Namespace DevComponents.DotNetBar

    Public Enum eCornerType
        Square = 1
    End Enum
    Public Enum eDotNetBarStyle
        StyleManagerControlled = 1
        OfficeMobile2014 = 2
    End Enum
    Public Enum eButtonColor
        BlueWithBackground = 1
        Magenta = 2
        OrangeWithBackground = 3
    End Enum
    Public Enum eImagePosition
        Top = 1
        Right = 2
    End Enum
    Public Enum eButtonTextAlignment
        Left = 1
        Right = 2
    End Enum
    Public Enum eSymbolSet
        Material = 1
    End Enum
    Public Enum eCheckBoxStyle
        RadioButton = 1
    End Enum
    Public Enum eProgressItemType
        Marquee = 1
    End Enum
    Public Enum eItemAlignment
        Far = 1
    End Enum
    Public Enum eMenuVisibility
        VisibleAlways = 1
    End Enum
    Public Enum eStyleTextAlignment
        Center = 1
    End Enum
    Public Enum eTabStripStyle
        Metro = 1
    End Enum
    Public Enum eTabLayoutType
        FixedWithNavigationBox = 1
    End Enum
    Public Enum eBorderType
        SingleLine = 1
    End Enum
    <Flags()> Public Enum eBorderSide
        Left = 1
        Right = 2
        Bottom = 8
    End Enum
    Public Enum eToastGlowColor
        Red = 1
    End Enum
    Public Enum eToastPosition
        MiddleCenter = 1
    End Enum

    ''' <summary>Text markup shown as plain text: tags dropped, &lt;br /&gt; a line break.</summary>
    Public Module Markup
        Public Function Plain(text As String) As String
            If text Is Nothing Then Return ""
            Return Regex.Replace(Regex.Replace(text, "<br\s*/?>", vbCrLf, RegexOptions.IgnoreCase), "<[^>]*>", "")
        End Function
    End Module

    ''' <summary>Style values that only keep what is set.</summary>
    Public Class ElementStyle
        Public Property CornerType As eCornerType
        Public Property TextAlignment As eStyleTextAlignment
        Public Property [Class] As String
    End Class

    Public Class ColorValue
        Public Property Color As Color
    End Class

    Public Class TabPanelStyle
        Public ReadOnly Property BackColor1 As New ColorValue
        Public ReadOnly Property BorderColor As New ColorValue
        Public Property Border As eBorderType
        Public Property BorderSide As eBorderSide
        Public Property GradientAngle As Integer
    End Class

    Public Class LabelX
        Inherits Label
        Private markupText As String = ""
        Private hAlign As StringAlignment = StringAlignment.Near
        Private vAlign As StringAlignment = StringAlignment.Center

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property WordWrap As Boolean

        Public Shadows Property Text As String
            Get
                Return markupText
            End Get
            Set(value As String)
                markupText = value
                MyBase.Text = Plain(value)
            End Set
        End Property

        Public Property TextAlignment As StringAlignment
            Get
                Return hAlign
            End Get
            Set(value As StringAlignment)
                hAlign = value
                Align()
            End Set
        End Property

        Public Property TextLineAlignment As StringAlignment
            Get
                Return vAlign
            End Get
            Set(value As StringAlignment)
                vAlign = value
                Align()
            End Set
        End Property

        Private Sub Align()
            ' ContentAlignment holds the rows Top, Middle, Bottom in steps of 16 and the columns
            ' Left, Center, Right as 1, 2, 4 within a row.
            TextAlign = CType((1 << hAlign) << (4 * vAlign), ContentAlignment)
        End Sub

        Public Sub New()
            Align()
        End Sub
    End Class

    Public Class ButtonX
        Inherits Button
        Private markupText As String = ""
        Private WithEvents pulseTimer As New Timer With {.Interval = 200}
        Private pulseSteps As Integer
        Private normalColor As Color

        Public Property AntiAlias As Boolean
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
        Public Property Symbol As String
        Public Property SymbolColor As Color
        Public Property SymbolSet As eSymbolSet
        Public Property SymbolSize As Single
        Public Property ImagePosition As eImagePosition
        Public Property TextAlignment As eButtonTextAlignment

        Public Shadows Property Text As String
            Get
                Return markupText
            End Get
            Set(value As String)
                markupText = value
                MyBase.Text = Plain(value)
            End Set
        End Property

        ''' <summary>Draws the eye to the button: its colour flashes a few times.</summary>
        Public Sub Pulse()
            If pulseSteps = 0 Then normalColor = BackColor
            pulseSteps = 8
            pulseTimer.Start()
        End Sub

        Private Sub pulseTimer_Tick(sender As Object, e As EventArgs) Handles pulseTimer.Tick
            pulseSteps -= 1
            BackColor = If(pulseSteps Mod 2 = 1, Color.Orange, normalColor)
            If pulseSteps = 0 Then pulseTimer.Stop()
        End Sub
    End Class

    ''' <summary>An item of a toolbar or status bar; Host is the tool strip item that shows it.</summary>
    Public MustInherit Class BaseItem
        Inherits Component
        Public Property Name As String
        Public Property BeginGroup As Boolean
        Friend MustOverride ReadOnly Property Host As ToolStripItem
    End Class

    Public Class ButtonItem
        Inherits BaseItem
        Private ReadOnly button As New ToolStripButton
        Private itemText As String = ""
        Private mark As String = ""

        Public Event Click As EventHandler
        Public Property ImagePosition As eImagePosition
        Public Property Symbol As String
        Public Property SymbolColor As Color
        Public Property SymbolSet As eSymbolSet

        Public Sub New()
            AddHandler button.Click, Sub(sender, e) RaiseEvent Click(Me, e)
        End Sub

        Friend Overrides ReadOnly Property Host As ToolStripItem
            Get
                Return button
            End Get
        End Property

        Public Property Text As String
            Get
                Return itemText
            End Get
            Set(value As String)
                itemText = value
                ShowText()
            End Set
        End Property

        ''' <summary>Shown beside the text while it is not empty.</summary>
        Public Property NotificationMarkText As String
            Get
                Return mark
            End Get
            Set(value As String)
                mark = If(value, "")
                ShowText()
            End Set
        End Property

        Private Sub ShowText()
            button.Text = Plain(itemText) & If(mark = "", "", " (" & mark & ")")
        End Sub
    End Class

    Public Class ProgressBarItem
        Inherits BaseItem
        Private ReadOnly bar As New ToolStripProgressBar

        Public ReadOnly Property BackStyle As New ElementStyle
        Public Property ChunkGradientAngle As Single
        Public Property MenuVisibility As eMenuVisibility
        Public Property RecentlyUsed As Boolean

        Friend Overrides ReadOnly Property Host As ToolStripItem
            Get
                Return bar
            End Get
        End Property

        Public Property Value As Integer
            Get
                Return bar.Value
            End Get
            Set(value As Integer)
                bar.Value = value
            End Set
        End Property

        Public Property ItemAlignment As eItemAlignment
            Get
                Return If(bar.Alignment = ToolStripItemAlignment.Right, eItemAlignment.Far, 0)
            End Get
            Set(value As eItemAlignment)
                bar.Alignment = If(value = eItemAlignment.Far, ToolStripItemAlignment.Right, ToolStripItemAlignment.Left)
            End Set
        End Property
    End Class

    ''' <summary>The items of a toolbar or status bar, shown on its tool strip.</summary>
    Public Class ItemCollection
        Private ReadOnly strip As ToolStrip

        Friend Sub New(strip As ToolStrip)
            Me.strip = strip
        End Sub

        Public Sub AddRange(items As BaseItem())
            For Each item In items
                If item.BeginGroup Then strip.Items.Add(New ToolStripSeparator)
                strip.Items.Add(item.Host)
            Next
        End Sub
    End Class

    Public Class TabItem
        Inherits Component
        Friend ReadOnly Button As New ToolStripButton

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property AttachedControl As Control
        Public Property Name As String

        Public Property Text As String
            Get
                Return Button.Text
            End Get
            Set(value As String)
                Button.Text = value
            End Set
        End Property
    End Class

    Public Class TabControlPanel
        Inherits Panel
        Public Property TabItem As TabItem
        Public ReadOnly Property Style As New TabPanelStyle
        Public Property DisabledBackColor As Color
    End Class

    ''' <summary>Tabs in a strip on top; a click on a tab shows its panel alone.</summary>
    Public Class TabControl
        Inherits Panel
        Implements ISupportInitialize
        Private ReadOnly strip As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
        Private ReadOnly tabList As New List(Of TabItem)
        Private selected As Integer

        Public Property CanReorderTabs As Boolean
        Public Property SelectedTabFont As Font
        Public Property Style As eTabStripStyle
        Public Property TabLayoutType As eTabLayoutType

        Public ReadOnly Property Tabs As TabItemCollection

        Public Sub New()
            Tabs = New TabItemCollection(Me)
            Controls.Add(strip)
        End Sub

        Friend Sub AddTab(tab As TabItem)
            tabList.Add(tab)
            strip.Items.Add(tab.Button)
            AddHandler tab.Button.Click, Sub() SelectedTabIndex = tabList.IndexOf(tab)
            ShowSelected()
        End Sub

        Public Property SelectedTabIndex As Integer
            Get
                Return selected
            End Get
            Set(value As Integer)
                selected = value
                ShowSelected()
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            ' The strip is docked first, so the panels fill the room below it.
            strip.SendToBack()
        End Sub

        Private Sub ShowSelected()
            For i As Integer = 0 To tabList.Count - 1
                tabList(i).Button.Checked = (i = selected)
                If tabList(i).AttachedControl IsNot Nothing Then tabList(i).AttachedControl.Visible = (i = selected)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ShowSelected()
        End Sub
    End Class

    Public Class TabItemCollection
        Private ReadOnly owner As TabControl

        Friend Sub New(owner As TabControl)
            Me.owner = owner
        End Sub

        Public Sub Add(tab As TabItem)
            owner.AddTab(tab)
        End Sub
    End Class

    Public Class MessageBoxEx
        Public Shared Property EnableGlass As Boolean

        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(owner, Plain(text), caption, buttons, icon)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(Plain(text), caption, buttons, icon)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, defaultButton As MessageBoxDefaultButton) As DialogResult
            Return MessageBox.Show(Plain(text), caption, buttons, icon, defaultButton)
        End Function
    End Class

    ''' <summary>A message over the middle of its parent that goes after its time-out.</summary>
    Public Class ToastNotification
        Public Shared Property ToastBackColor As Color = Color.Black

        Public Shared Sub Show(parent As Control, text As String, image As Image, timeout As Integer, glowColor As eToastGlowColor, position As eToastPosition)
            Dim toast As New Label With {.Text = Plain(text), .Image = image, .ImageAlign = ContentAlignment.MiddleLeft,
                .TextAlign = ContentAlignment.MiddleCenter, .BackColor = ToastBackColor, .ForeColor = Color.White,
                .AutoSize = False, .Size = New Size(Math.Min(400, parent.ClientSize.Width), 90)}
            toast.Location = New Point((parent.ClientSize.Width - toast.Width) \ 2, (parent.ClientSize.Height - toast.Height) \ 2)
            parent.Controls.Add(toast)
            toast.BringToFront()
            Dim timer As New Timer With {.Interval = timeout}
            AddHandler timer.Tick, Sub()
                                       timer.Dispose()
                                       toast.Dispose()
                                   End Sub
            timer.Start()
        End Sub
    End Class

End Namespace
