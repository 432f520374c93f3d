' Stand-in for the DotNetBar component library (namespaces DevComponents.DotNetBar.Metro and
' .Validator), which cannot be had here. Only the types and members that the program calls, each
' built on the nearest Windows Forms type; style-only members and licence keys only keep their value.
Imports System.ComponentModel
Imports DevComponents.DotNetBar

Namespace DevComponents.DotNetBar.Metro

    Public Class MetroForm
        Inherits Form
        Private title As String = ""

        ''' <summary>The window title, its markup shown as plain text.</summary>
        Public Property TitleText As String
            Get
                Return title
            End Get
            Set(value As String)
                title = value
                Text = Plain(value)
            End Set
        End Property
    End Class

    Public Class MetroToolbar
        Inherits ToolStrip

        Public Sub New()
            MyBase.New()
            Items = New ItemCollection(Me)
        End Sub

        Public Shadows ReadOnly Property Items As ItemCollection
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property LicenseKey As String
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property DragDropSupport As Boolean
    End Class

    Public Class MetroStatusBar
        Inherits StatusStrip

        Public Sub New()
            Items = New ItemCollection(Me)
        End Sub

        Public Shadows ReadOnly Property Items As ItemCollection
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property LicenseKey As String
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property DragDropSupport As Boolean

        Public Property ResizeHandleVisible As Boolean
            Get
                Return SizingGrip
            End Get
            Set(value As Boolean)
                SizingGrip = value
            End Set
        End Property
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Validator

    Public Enum eHighlightColor
        Red = 1
    End Enum

    ''' <summary>Marks a control while it has the focus.</summary>
    Public Class Highlighter
        Inherits Component
        Private ReadOnly colors As New Dictionary(Of Control, Color)

        Public Property ContainerControl As Control
        Public Property FocusHighlightColor As eHighlightColor
        Public Property LicenseKey As String

        Public Sub SetHighlightOnFocus(control As Control, highlight As Boolean)
            If Not highlight OrElse TypeOf control Is Form Then Return
            AddHandler control.Enter, Sub()
                                          colors(control) = control.BackColor
                                          control.BackColor = Color.MistyRose
                                      End Sub
            AddHandler control.Leave, Sub() control.BackColor = colors(control)
        End Sub
    End Class

End Namespace
