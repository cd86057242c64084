' Stand-in for DevComponents DotNetBar, written for this project: SuperTabControl, a tab
' control whose tabs (SuperTabItem) each show one panel (SuperTabControlPanel). The tab strip is
' drawn beside the panels (outside DisplayRectangle); each tab can carry a close button.
Imports System.ComponentModel
Imports System.Collections.ObjectModel

Namespace DevComponents.DotNetBar

    Public Enum eSuperTabStyle
        Office2010BackstageBlue
    End Enum

    Public Enum eTabStripAlignment
        Top
        Left
    End Enum

    Public Class SuperTabStripSelectedTabChangedEventArgs
        Inherits EventArgs
        Public Sub New(newValue As BaseItem)
            Me.NewValue = newValue
        End Sub
        Public ReadOnly Property NewValue As BaseItem
    End Class

    ''' <summary>One tab: its caption (Text) and the panel it shows (AttachedControl).</summary>
    Public Class SuperTabItem
        Inherits BaseItem
        Private _attached As Control
        Public Property Image As Image
        Public Property SelectedTabFont As Font
        Friend TabControl As SuperTabControl

        Public Property AttachedControl As Control
            Get
                Return _attached
            End Get
            Set(value As Control)
                _attached = value
                Dim p = TryCast(value, SuperTabControlPanel)
                If p IsNot Nothing AndAlso p.TabItem IsNot Me Then p.TabItem = Me
                TabControl?.UpdatePanels()
            End Set
        End Property

        ''' <summary>Closes this tab: it leaves its control and its panel is disposed.</summary>
        Public Sub Close()
            TabControl?.CloseTab(Me)
        End Sub

        Protected Overrides Sub OnTextChanged()
            TabControl?.Invalidate()
        End Sub
    End Class

    ''' <summary>The panel that holds one tab's controls.</summary>
    <ToolboxItem(False)>
    Public Class SuperTabControlPanel
        Inherits Panel
        Private _item As SuperTabItem
        Public Property TabItem As SuperTabItem
            Get
                Return _item
            End Get
            Set(value As SuperTabItem)
                _item = value
                If value IsNot Nothing AndAlso value.AttachedControl IsNot Me Then value.AttachedControl = Me
            End Set
        End Property
    End Class

    ''' <summary>The menu and close boxes at the end of the strip; designers name them.</summary>
    Public Class SuperTabStripControlBox
        Inherits BaseItem
        Public ReadOnly Property CloseBox As New BaseItem
        Public ReadOnly Property MenuBox As New BaseItem
    End Class

    ''' <summary>The tabs of a SuperTabControl, in order.</summary>
    Public Class SuperTabItemCollection
        Inherits Collection(Of BaseItem)
        Private ReadOnly _owner As SuperTabControl
        Friend Sub New(owner As SuperTabControl)
            _owner = owner
        End Sub
        Public Sub AddRange(items As BaseItem())
            For Each it In items
                Add(it)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BaseItem)
            MyBase.InsertItem(index, item)
            Dim t = TryCast(item, SuperTabItem)
            If t IsNot Nothing Then t.TabControl = _owner
            _owner.UpdatePanels()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Dim t = TryCast(Me(index), SuperTabItem)
            MyBase.RemoveItem(index)
            If t IsNot Nothing Then t.TabControl = Nothing
            _owner.UpdatePanels()
        End Sub
    End Class

    ''' <summary>A tab control: a strip of tabs and the selected tab's panel.</summary>
    Public Class SuperTabControl
        Inherits Control
        Implements ISupportInitialize

        Private Const StripSize As Integer = 26
        Private Const LeftStripWidth As Integer = 110
        Private _selected As SuperTabItem
        Private _pendingIndex As Integer = -1
        Private _alignment As eTabStripAlignment = eTabStripAlignment.Top
        Private ReadOnly _tip As New ToolTip()
        Private _tipItem As BaseItem

        Public Event SelectedTabChanged As EventHandler(Of SuperTabStripSelectedTabChangedEventArgs)
        Public Event TabStripMouseClick As MouseEventHandler

        Public Sub New()
            Tabs = New SuperTabItemCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        ''' <summary>The area left for the panels, beside the strip.</summary>
        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim r = ClientRectangle
                If _alignment = eTabStripAlignment.Left Then
                    Return New Rectangle(LeftStripWidth, 0, Math.Max(0, r.Width - LeftStripWidth), r.Height)
                End If
                Return New Rectangle(0, StripSize, r.Width, Math.Max(0, r.Height - StripSize))
            End Get
        End Property

        Public ReadOnly Property Tabs As SuperTabItemCollection
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ControlBox As New SuperTabStripControlBox
        Public Property CloseButtonOnTabsVisible As Boolean
        Public Property ReorderTabsEnabled As Boolean
        Public Property TabFont As Font
        Public Property SelectedTabFont As Font
        Public Property TabStyle As eSuperTabStyle

        Public Property TabAlignment As eTabStripAlignment
            Get
                Return _alignment
            End Get
            Set(value As eTabStripAlignment)
                _alignment = value
                PerformLayout()
                Invalidate()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            UpdatePanels()
        End Sub

        Public Property SelectedTab As SuperTabItem
            Get
                Return _selected
            End Get
            Set(value As SuperTabItem)
                SelectTab(value)
            End Set
        End Property

        Public Property SelectedTabIndex As Integer
            Get
                Return If(_selected Is Nothing, -1, Tabs.IndexOf(_selected))
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < Tabs.Count Then
                    SelectTab(TryCast(Tabs(value), SuperTabItem))
                Else
                    _pendingIndex = value
                End If
            End Set
        End Property

        Public ReadOnly Property SelectedPanel As SuperTabControlPanel
            Get
                Return If(_selected Is Nothing, Nothing, TryCast(_selected.AttachedControl, SuperTabControlPanel))
            End Get
        End Property

        ''' <summary>Adds a tab with its own empty panel at the end of the strip; the first tab of
        ''' an empty control becomes the selected one, as with a TabControl.</summary>
        Public Function CreateTab(text As String) As SuperTabItem
            Dim item As New SuperTabItem With {.Text = text}
            Dim panel As New SuperTabControlPanel With {.Dock = DockStyle.Fill, .Visible = False}
            Controls.Add(panel)
            panel.TabItem = item
            Tabs.Add(item)
            If _selected Is Nothing Then SelectTab(item)
            Return item
        End Function

        ''' <summary>Selects the tab after the selected one (the first when none is); False at the end.</summary>
        Public Function SelectNextTab() As Boolean
            For i = SelectedTabIndex + 1 To Tabs.Count - 1
                Dim t = TryCast(Tabs(i), SuperTabItem)
                If t IsNot Nothing AndAlso t.Visible Then
                    SelectTab(t)
                    Return True
                End If
            Next
            Return False
        End Function

        ''' <summary>Removes a tab and disposes its panel; a neighbour takes the selection.</summary>
        Friend Sub CloseTab(tab As SuperTabItem)
            Dim index = Tabs.IndexOf(tab)
            If index < 0 Then Return
            Dim wasSelected = tab Is _selected
            Tabs.RemoveAt(index)
            Dim panel = tab.AttachedControl
            If panel IsNot Nothing Then
                Controls.Remove(panel)
                panel.Dispose()
            End If
            If wasSelected Then
                _selected = Nothing
                If Tabs.Count > 0 Then SelectTab(TryCast(Tabs(Math.Min(index, Tabs.Count - 1)), SuperTabItem))
            End If
            UpdatePanels()
        End Sub

        Private Sub SelectTab(tab As SuperTabItem)
            If tab Is Nothing OrElse tab Is _selected OrElse Not Tabs.Contains(tab) Then Return
            _selected = tab
            UpdatePanels()
            RaiseEvent SelectedTabChanged(Me, New SuperTabStripSelectedTabChangedEventArgs(tab))
        End Sub

        ''' <summary>Shows the selected tab's panel only, and applies a selection asked for early.</summary>
        Friend Sub UpdatePanels()
            If _selected Is Nothing AndAlso _pendingIndex >= 0 AndAlso _pendingIndex < Tabs.Count Then
                _selected = TryCast(Tabs(_pendingIndex), SuperTabItem)
                _pendingIndex = -1
            End If
            For Each it In Tabs
                Dim t = TryCast(it, SuperTabItem)
                If t?.AttachedControl IsNot Nothing Then
                    If t.AttachedControl.Parent IsNot Me Then Controls.Add(t.AttachedControl)
                    t.AttachedControl.Visible = t Is _selected
                    If t Is _selected Then t.AttachedControl.BringToFront()
                End If
            Next
            Invalidate()
        End Sub

        ' --- the strip: layout, drawing, mouse ---

        Private Function TabFontOf(item As BaseItem) As Font
            If item Is _selected Then Return If(SelectedTabFont, If(TabFont, Font))
            Return If(TabFont, Font)
        End Function

        Private Function TabBounds() As List(Of Rectangle)
            Dim list As New List(Of Rectangle)
            Dim pos = 2
            Using g = CreateGraphics()
                For Each it In Tabs
                    If Not it.Visible Then
                        list.Add(Rectangle.Empty)
                        Continue For
                    End If
                    If _alignment = eTabStripAlignment.Left Then
                        list.Add(New Rectangle(2, pos, LeftStripWidth - 4, StripSize - 2))
                        pos += StripSize
                    Else
                        Dim w = CInt(g.MeasureString(it.Text, TabFontOf(it)).Width) + 16 + If(CloseButtonOnTabsVisible, 16, 0)
                        w = Math.Max(40, Math.Min(w, 220))
                        list.Add(New Rectangle(pos, 2, w, StripSize - 2))
                        pos += w + 2
                    End If
                Next
            End Using
            Return list
        End Function

        Private Shared Function CloseBoxOf(r As Rectangle) As Rectangle
            Return New Rectangle(r.Right - 16, r.Top + (r.Height - 12) \ 2, 12, 12)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim strip = If(_alignment = eTabStripAlignment.Left, New Rectangle(0, 0, LeftStripWidth, Height), New Rectangle(0, 0, Width, StripSize))
            Using b As New SolidBrush(ControlPaint.Light(BackColor))
                e.Graphics.FillRectangle(b, strip)
            End Using
            Dim rects = TabBounds()
            For i = 0 To Tabs.Count - 1
                Dim r = rects(i)
                If r.IsEmpty Then Continue For
                Dim it = Tabs(i)
                Dim sel = it Is _selected
                Using b As New SolidBrush(If(sel, SystemColors.Window, SystemColors.Control))
                    e.Graphics.FillRectangle(b, r)
                End Using
                e.Graphics.DrawRectangle(SystemPens.ControlDark, r)
                Dim textRect = r
                If CloseButtonOnTabsVisible Then textRect.Width -= 16
                TextRenderer.DrawText(e.Graphics, it.Text, TabFontOf(it), textRect, ForeColor,
                                      TextFormatFlags.VerticalCenter Or TextFormatFlags.HorizontalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.SingleLine)
                If CloseButtonOnTabsVisible AndAlso TypeOf it Is SuperTabItem Then
                    Dim c = CloseBoxOf(r)
                    e.Graphics.DrawLine(SystemPens.ControlText, c.Left + 2, c.Top + 2, c.Right - 2, c.Bottom - 2)
                    e.Graphics.DrawLine(SystemPens.ControlText, c.Right - 2, c.Top + 2, c.Left + 2, c.Bottom - 2)
                End If
            Next
        End Sub

        Private Function HitTest(p As Point, ByRef onClose As Boolean) As BaseItem
            Dim rects = TabBounds()
            For i = 0 To Tabs.Count - 1
                If rects(i).Contains(p) Then
                    onClose = CloseButtonOnTabsVisible AndAlso CloseBoxOf(rects(i)).Contains(p)
                    Return Tabs(i)
                End If
            Next
            Return Nothing
        End Function

        Private Function InStrip(p As Point) As Boolean
            Return If(_alignment = eTabStripAlignment.Left, p.X < LeftStripWidth, p.Y < StripSize)
        End Function

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If Not InStrip(e.Location) Then Return
            Dim onClose As Boolean
            Dim item = TryCast(HitTest(e.Location, onClose), SuperTabItem)
            If item IsNot Nothing AndAlso e.Button = MouseButtons.Left Then
                If onClose Then
                    CloseTab(item)
                Else
                    SelectTab(item)
                End If
            End If
            RaiseEvent TabStripMouseClick(Me, e)
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim onClose As Boolean
            Dim item = If(InStrip(e.Location), HitTest(e.Location, onClose), Nothing)
            If item IsNot _tipItem Then
                _tipItem = item
                _tip.SetToolTip(Me, If(item Is Nothing, Nothing, item.Tooltip))
            End If
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
