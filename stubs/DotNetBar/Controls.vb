' Stand-in for DevComponents DotNetBar, written for this project: controls of the
' DevComponents.DotNetBar and DevComponents.DotNetBar.Controls namespaces, each built on
' the matching Windows Forms control.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace DevComponents.DotNetBar

    ''' <summary>Shape of a button: a plain value.</summary>
    Public MustInherit Class ShapeDescriptor
    End Class

    Public Class EllipticalShapeDescriptor
        Inherits ShapeDescriptor
    End Class

    Public Class RoundRectangleShapeDescriptor
        Inherits ShapeDescriptor
        Public Sub New()
        End Sub
        Public Sub New(cornerSize As Integer)
        End Sub
    End Class

    ''' <summary>A Label; TextAlignment and TextLineAlignment set its alignment.</summary>
    Public Class LabelX
        Inherits Label
        Private _h As StringAlignment = StringAlignment.Near
        Private _v As StringAlignment = StringAlignment.Center

        Public Sub New()
            Align()
        End Sub
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
        Public Property WordWrap As Boolean

        Public Property TextAlignment As StringAlignment
            Get
                Return _h
            End Get
            Set(value As StringAlignment)
                _h = value
                Align()
            End Set
        End Property

        Public Property TextLineAlignment As StringAlignment
            Get
                Return _v
            End Get
            Set(value As StringAlignment)
                _v = value
                Align()
            End Set
        End Property

        Private Sub Align()
            Dim row = CInt(_v) * 3
            Dim all = {ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight,
                       ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight,
                       ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight}
            TextAlign = all(row + CInt(_h))
        End Sub
    End Class

    ''' <summary>A Button; with SubItems it is a split button: its arrow part drops them down as a
    ''' menu of items whose Click fires, the rest of it raises Click.</summary>
    Public Class ButtonX
        Inherits Button
        Private Shared ReadOnly Tips As New ToolTip()
        Private _tooltip As String = ""
        Private _image As Image
        Private _imagePosition As eImagePosition = eImagePosition.Left
        Private _menu As ContextMenuStrip

        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
        Public Property Shape As ShapeDescriptor
        Public Property FocusCuesEnabled As Boolean = True
        Public Property HoverImage As Image
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property SubItems As New SubItemsCollection

        Public Property Tooltip As String
            Get
                Return _tooltip
            End Get
            Set(value As String)
                _tooltip = value
                Tips.SetToolTip(Me, value)
            End Set
        End Property

        Public Shadows Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                MyBase.Image = value
            End Set
        End Property

        Public Property ImagePosition As eImagePosition
            Get
                Return _imagePosition
            End Get
            Set(value As eImagePosition)
                _imagePosition = value
                TextImageRelation = If(value = eImagePosition.Right, TextImageRelation.TextBeforeImage, TextImageRelation.ImageBeforeText)
            End Set
        End Property

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property

        Protected Overrides ReadOnly Property ShowFocusCues As Boolean
            Get
                Return FocusCuesEnabled AndAlso MyBase.ShowFocusCues
            End Get
        End Property

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            MyBase.OnMouseEnter(e)
            If HoverImage IsNot Nothing Then MyBase.Image = HoverImage
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            If HoverImage IsNot Nothing Then MyBase.Image = _image
        End Sub

        Private Const ArrowWidth As Integer = 14
        Private _arrowHit As Boolean

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            _arrowHit = SubItems.Count > 0 AndAlso e.X >= Width - ArrowWidth
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            _arrowHit = False
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            If _arrowHit Then
                _arrowHit = False
                ShowSubItems()
            Else
                MyBase.OnClick(e)
            End If
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If SubItems.Count = 0 Then Return
            Dim x = Width - ArrowWidth
            e.Graphics.DrawLine(SystemPens.ControlDark, x, 4, x, Height - 5)
            Dim cx = x + ArrowWidth \ 2, cy = Height \ 2
            Using b As New SolidBrush(ForeColor)
                e.Graphics.FillPolygon(b, {New Point(cx - 3, cy - 1), New Point(cx + 4, cy - 1), New Point(cx, cy + 3)})
            End Using
        End Sub

        ''' <summary>Drops the SubItems down as a menu under the button.</summary>
        Private Sub ShowSubItems()
            _menu?.Dispose()
            _menu = New ContextMenuStrip()
            BaseItem.FillMenu(_menu.Items, SubItems)
            _menu.Show(Me, New Point(0, Height))
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _menu?.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>A Splitter that also hides and shows its ExpandableControl (Expanded; a click toggles).</summary>
    Public Class ExpandableSplitter
        Inherits Splitter
        Private _expanded As Boolean = True
        Private _down As Point
        Public Property ExpandableControl As Control
        Public Property Style As eSplitterStyle
        Public Property BackColor2 As Color
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property ExpandFillColor As Color
        Public Property ExpandFillColorSchemePart As eColorSchemePart
        Public Property ExpandLineColor As Color
        Public Property ExpandLineColorSchemePart As eColorSchemePart
        Public Property GripDarkColor As Color
        Public Property GripDarkColorSchemePart As eColorSchemePart
        Public Property GripLightColor As Color
        Public Property GripLightColorSchemePart As eColorSchemePart
        Public Property HotBackColor As Color
        Public Property HotBackColor2 As Color
        Public Property HotBackColorSchemePart As eColorSchemePart
        Public Property HotBackColor2SchemePart As eColorSchemePart
        Public Property HotExpandFillColor As Color
        Public Property HotExpandFillColorSchemePart As eColorSchemePart
        Public Property HotExpandLineColor As Color
        Public Property HotExpandLineColorSchemePart As eColorSchemePart
        Public Property HotGripDarkColor As Color
        Public Property HotGripDarkColorSchemePart As eColorSchemePart
        Public Property HotGripLightColor As Color
        Public Property HotGripLightColorSchemePart As eColorSchemePart

        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                If value = _expanded Then Return
                _expanded = value
                If ExpandableControl IsNot Nothing Then ExpandableControl.Visible = value
            End Set
        End Property

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            _down = e.Location
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If e.Button = MouseButtons.Left AndAlso Math.Abs(e.X - _down.X) < 3 AndAlso Math.Abs(e.Y - _down.Y) < 3 Then Expanded = Not Expanded
        End Sub
    End Class

    Public Enum eSplitterStyle
        Office2007
    End Enum

    ''' <summary>Colour of an item style with its colour scheme part: plain values.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class ItemStyleColor
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class ItemStyle
        Public Property Alignment As StringAlignment
        Public ReadOnly Property BackColor1 As New ItemStyleColor
        Public ReadOnly Property ForeColor As New ItemStyleColor
        Public ReadOnly Property BorderColor As New ItemStyleColor
        Public Property Border As eBorderType
        Public Property GradientAngle As Integer
    End Class

    ''' <summary>A Panel with a title bar showing TitleText.</summary>
    Public Class ExpandablePanel
        Inherits Panel
        Private Const TitleHeight As Integer = 26
        Private _title As String = ""
        Public Property CanvasColor As Color = SystemColors.Control
        Public Property ColorSchemeStyle As eDotNetBarStyle
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Style As New ItemStyle
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property TitleStyle As New ItemStyle

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property TitleText As String
            Get
                Return _title
            End Get
            Set(value As String)
                _title = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim r As New Rectangle(0, 0, Width - 1, TitleHeight)
            e.Graphics.FillRectangle(SystemBrushes.ControlLight, r)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, New Rectangle(0, 0, Width - 1, Height - 1))
            Dim flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or
                If(TitleStyle.Alignment = StringAlignment.Center, TextFormatFlags.HorizontalCenter, TextFormatFlags.Left)
            TextRenderer.DrawText(e.Graphics, _title, Font, r, ForeColor, flags)
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    ''' <summary>A ProgressBar; Value really shows.</summary>
    Public Class ProgressBarX
        Inherits ProgressBar
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ChunkColor As Color
        Public Property ChunkColor2 As Color
    End Class

    ''' <summary>A TextBox with DotNetBar's style properties (Border, watermark).</summary>
    Public Class TextBoxX
        Inherits TextBox
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Border As New ElementStyle
        Public Property WatermarkText As String = ""
        Public Property WatermarkFont As Font
        Public Property PreventEnterBeep As Boolean
    End Class

    ''' <summary>A ComboBox; its items (ComboItem or any object) show by their text.</summary>
    Public Class ComboBoxEx
        Inherits ComboBox
        Public Property Style As eDotNetBarStyle
        Public Property FocusCuesEnabled As Boolean = True
        Public Property WatermarkText As String = ""
        Public Property WatermarkFont As Font
        Public Property PreventEnterBeep As Boolean

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds,
                                      If((e.State And DrawItemState.Selected) <> 0, SystemColors.HighlightText, ForeColor),
                                      TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.SingleLine)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    ''' <summary>A CheckBox with DotNetBar's style properties.</summary>
    Public Class CheckBoxX
        Inherits CheckBox
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
        Public Property FocusCuesEnabled As Boolean = True
    End Class

    ''' <summary>A RichTextBox with DotNetBar's style properties.</summary>
    Public Class RichTextBoxEx
        Inherits RichTextBox
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

    ''' <summary>An on/off switch: a Boolean Value that a click toggles, raising ValueChanged.</summary>
    Public Class SwitchButton
        Inherits Control
        Private _value As Boolean
        Public Event ValueChanged As EventHandler
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
        Public Property IsReadOnly As Boolean
        Public Property OnText As String = "ON"
        Public Property OffText As String = "OFF"
        Public Property OnBackColor As Color = Color.FromArgb(92, 184, 92)
        Public Property OffBackColor As Color = SystemColors.ControlDark
        Public Property OnTextColor As Color = Color.White
        Public Property OffTextColor As Color = Color.White
        Private Const OnValue As String = "Y", OffValue As String = "N"

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            Size = New Size(66, 22)
        End Sub

        Public Property Value As Boolean
            Get
                Return _value
            End Get
            Set(v As Boolean)
                If v = _value Then Return
                _value = v
                Invalidate()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>OnValue when on, OffValue when off; setting OnValue switches on.</summary>
        Public Property ValueObject As Object
            Get
                Return If(_value, OnValue, OffValue)
            End Get
            Set(v As Object)
                Value = Object.Equals(v, OnValue)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            If Not IsReadOnly AndAlso Enabled Then Value = Not Value
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Space AndAlso Not IsReadOnly Then Value = Not Value
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim r = ClientRectangle
            Using b As New SolidBrush(If(Enabled, If(_value, OnBackColor, OffBackColor), SystemColors.Control))
                e.Graphics.FillRectangle(b, r)
            End Using
            Dim knobW = Math.Max(8, r.Width \ 3)
            Dim knob = If(_value, New Rectangle(r.Right - knobW, 0, knobW, r.Height), New Rectangle(0, 0, knobW, r.Height))
            Dim textRect = If(_value, New Rectangle(0, 0, r.Width - knobW, r.Height), New Rectangle(knobW, 0, r.Width - knobW, r.Height))
            e.Graphics.FillRectangle(SystemBrushes.ControlLightLight, knob)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, New Rectangle(0, 0, r.Width - 1, r.Height - 1))
            TextRenderer.DrawText(e.Graphics, If(_value, OnText, OffText), Font, textRect, If(_value, OnTextColor, OffTextColor),
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
        End Sub
    End Class

    ''' <summary>A busy indicator: a spinning arc while IsRunning, otherwise an arc for Value.</summary>
    Public Class CircularProgress
        Inherits Control
        Private WithEvents _timer As New Timer With {.Interval = 60}
        Private _running As Boolean
        Private _angle As Integer
        Private _value As Integer
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
        Public Property ProgressBarType As eCircularProgressType
        Public Property ProgressColor As Color = Color.DarkSlateGray
        Private Const Maximum As Integer = 100

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(v As Integer)
                _value = Math.Max(0, Math.Min(Maximum, v))
                Invalidate()
            End Set
        End Property

        Public Property IsRunning As Boolean
            Get
                Return _running
            End Get
            Set(v As Boolean)
                _running = v
                _timer.Enabled = v
                Invalidate()
            End Set
        End Property

        Private Sub Spin() Handles _timer.Tick
            _angle = (_angle + 30) Mod 360
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim d = Math.Min(Width, Height) - 6
            If d <= 0 Then Return
            Dim r As New Rectangle((Width - d) \ 2, (Height - d) \ 2, d, d)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Using p As New Pen(ProgressColor, Math.Max(2, d \ 6))
                If _running Then
                    e.Graphics.DrawArc(p, r, _angle, 270)
                ElseIf _value > 0 Then
                    e.Graphics.DrawArc(p, r, -90, CSng(360.0 * _value / Maximum))
                End If
            End Using
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>A line across the control (horizontal when wider than tall), in ForeColor.</summary>
    Public Class Line
        Inherits Control
        Public Property DashStyle As DashStyle = DashStyle.Solid
        Public Property Thickness As Integer = 1

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Thickness <= 0 Then Return
            Using p As New Pen(ForeColor, Thickness) With {.DashStyle = DashStyle}
                If Width >= Height Then
                    e.Graphics.DrawLine(p, 0, Height \ 2, Width, Height \ 2)
                Else
                    e.Graphics.DrawLine(p, Width \ 2, 0, Width \ 2, Height)
                End If
            End Using
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar

    Public Enum eCircularProgressType
        Donut
    End Enum

End Namespace

Namespace DevComponents.Editors

    ''' <summary>A whole-number editor on a NumericUpDown; Value stays between MinValue and MaxValue.</summary>
    Public Class IntegerInput
        Inherits NumericUpDown
        Public Property ShowUpDown As Boolean = True

        Public Shadows Property Value As Integer
            Get
                Return CInt(MyBase.Value)
            End Get
            Set(v As Integer)
                MyBase.Value = Math.Max(Minimum, Math.Min(Maximum, v))
            End Set
        End Property

        Public Property MinValue As Integer
            Get
                Return CInt(Minimum)
            End Get
            Set(v As Integer)
                Minimum = v
            End Set
        End Property

        Public Property MaxValue As Integer
            Get
                Return CInt(Maximum)
            End Get
            Set(v As Integer)
                Maximum = v
            End Set
        End Property
    End Class

    ''' <summary>An entry of a ComboBoxEx; it shows as its Text.</summary>
    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class ComboItem
        Inherits Component
        Public Property Text As String = ""
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

End Namespace
