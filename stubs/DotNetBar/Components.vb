' Stand-in for DevComponents DotNetBar, written for this project: non-visual pieces
' (StyleManager, Metro colour parameters, ToastNotification, TouchKeyboard).
Imports System.ComponentModel

Namespace DevComponents.DotNetBar

    Public Enum eToastPosition
        TopCenter
        BottomCenter
    End Enum

    Public Enum eToastGlowColor
        None
        Green
    End Enum

    ''' <summary>Keeps the application's style choice: plain values.</summary>
    Public Class StyleManager
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
    End Class

    ''' <summary>A short-lived message over a control: a small borderless window closed by a timer.</summary>
    Public NotInheritable Class ToastNotification
        Public Shared Property DefaultToastPosition As eToastPosition = eToastPosition.BottomCenter
        Public Shared Property DefaultTimeoutInterval As Integer = 2500
        Public Shared Property DefaultToastGlowColor As eToastGlowColor
        Public Shared Property ToastForeColor As Color = Color.White
        Public Shared Property ToastBackColor As Color = Color.Black
        Public Shared Property ToastFont As Font

        Private Sub New()
        End Sub

        Public Shared Sub Show(parent As Control, message As String)
            Dim toast As New ToastWindow(message)
            Dim area = If(parent IsNot Nothing AndAlso parent.IsHandleCreated,
                          parent.RectangleToScreen(parent.ClientRectangle), Screen.PrimaryScreen.WorkingArea)
            Dim x = area.Left + (area.Width - toast.Width) \ 2
            Dim y = If(DefaultToastPosition = eToastPosition.TopCenter, area.Top + 12, area.Bottom - toast.Height - 12)
            toast.Location = New Point(x, y)
            toast.Show()
        End Sub

        Private Class ToastWindow
            Inherits Form
            Private WithEvents _timer As New Timer

            Public Sub New(message As String)
                FormBorderStyle = FormBorderStyle.None
                ShowInTaskbar = False
                StartPosition = FormStartPosition.Manual
                TopMost = True
                BackColor = ToastBackColor
                Dim text As New Label With {.Text = message, .ForeColor = ToastForeColor, .AutoSize = True,
                                            .MaximumSize = New Size(420, 0), .Padding = New Padding(10)}
                If ToastFont IsNot Nothing Then text.Font = ToastFont
                Controls.Add(text)
                ClientSize = text.PreferredSize
                _timer.Interval = Math.Max(1, DefaultTimeoutInterval)
                _timer.Start()
            End Sub

            Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
                Get
                    Return True
                End Get
            End Property

            Private Sub Expire() Handles _timer.Tick
                _timer.Stop()
                Close()
            End Sub

            Protected Overrides Sub Dispose(disposing As Boolean)
                If disposing Then _timer.Dispose()
                MyBase.Dispose(disposing)
            End Sub
        End Class
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables

    ''' <summary>A Metro colour theme: canvas and base colour, and a name.</summary>
    <Serializable>
    Public Class MetroColorGeneratorParameters
        Public Sub New()
        End Sub
        Public Sub New(canvasColor As Color, baseColor As Color)
            Me.CanvasColor = canvasColor
            Me.BaseColor = baseColor
        End Sub
        Public Sub New(canvasColor As Color, baseColor As Color, themeName As String)
            Me.New(canvasColor, baseColor)
            Me.ThemeName = themeName
        End Sub
        <Xml.Serialization.XmlIgnore> Public Property CanvasColor As Color
        <Xml.Serialization.XmlIgnore> Public Property BaseColor As Color
        Public Property ThemeName As String = ""

        ' The colours as ARGB numbers, so that settings can store a theme.
        Public Property CanvasArgb As Integer
            Get
                Return CanvasColor.ToArgb()
            End Get
            Set(value As Integer)
                CanvasColor = Color.FromArgb(value)
            End Set
        End Property
        Public Property BaseArgb As Integer
            Get
                Return BaseColor.ToArgb()
            End Get
            Set(value As Integer)
                BaseColor = Color.FromArgb(value)
            End Set
        End Property

        ''' <summary>The themes a user can pick from.</summary>
        Public Shared Function GetAllPredefinedThemes() As MetroColorGeneratorParameters()
            Return {
                New MetroColorGeneratorParameters(Color.White, Color.FromArgb(43, 87, 154), "Default"),
                New MetroColorGeneratorParameters(Color.White, Color.FromArgb(0, 114, 198), "Blue"),
                New MetroColorGeneratorParameters(Color.White, Color.FromArgb(217, 83, 25), "Orange"),
                New MetroColorGeneratorParameters(Color.White, Color.FromArgb(0, 138, 0), "Green"),
                New MetroColorGeneratorParameters(Color.White, Color.FromArgb(162, 0, 37), "Crimson"),
                New MetroColorGeneratorParameters(Color.FromArgb(45, 45, 48), Color.FromArgb(104, 33, 122), "Dark Purple")}
        End Function
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Keyboard

    Public Enum TouchKeyboardStyle
        Floating
    End Enum

    ''' <summary>An on-screen keyboard device, not rebuilt: ShowKeyboard focuses the target control.</summary>
    Public Class TouchKeyboard
        Inherits Component
        Public Property Location As Point
        Public Property Size As Size
        Public Property FloatingLocation As Point
        Public Property FloatingSize As Size
        Public Property Text As String = ""

        Public Sub ShowKeyboard(control As Control, style As TouchKeyboardStyle)
            If control IsNot Nothing AndAlso control.CanFocus Then control.Focus()
        End Sub
    End Class

End Namespace
