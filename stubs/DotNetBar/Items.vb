' Stand-in for DevComponents DotNetBar, written for this project: the items (ButtonItem,
' LabelItem, SliderItem ...) that buttons, tab strips and menus hold. An item shows as a menu
' entry whose Click really fires.
Imports System.ComponentModel
Imports System.Collections.ObjectModel

Namespace DevComponents.DotNetBar

    ''' <summary>Ordered list of items; designers fill it with AddRange.</summary>
    Public Class SubItemsCollection
        Inherits Collection(Of BaseItem)
        Public Sub AddRange(items As BaseItem())
            For Each it In items
                Add(it)
            Next
        End Sub
    End Class

    ''' <summary>Base of every item: text, sub items and a Click event.</summary>
    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class BaseItem
        Inherits Component
        Private _text As String = ""
        Public Property Name As String = ""
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property Tooltip As String = ""
        Public Property GlobalItem As Boolean = True
        Public ReadOnly Property SubItems As New SubItemsCollection
        Public Event Click As EventHandler

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                OnTextChanged()
            End Set
        End Property

        Protected Overridable Sub OnTextChanged()
        End Sub

        ''' <summary>Raises Click as a user's click does.</summary>
        Friend Sub RaiseClick()
            If Enabled Then RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Makes the menu entry that shows this item.</summary>
        Protected Friend Overridable Function CreateMenuItem() As ToolStripItem
            Dim mi As New ToolStripMenuItem(Text) With {.Name = Name, .Enabled = Enabled, .ToolTipText = Tooltip}
            FillMenu(mi.DropDownItems, SubItems)
            AddHandler mi.Click, Sub() If SubItems.Count = 0 Then RaiseClick()
            Return mi
        End Function

        ''' <summary>Adds a menu entry for each visible item.</summary>
        Friend Shared Sub FillMenu(target As ToolStripItemCollection, items As IEnumerable(Of BaseItem))
            For Each it In items
                If it.Visible Then target.Add(it.CreateMenuItem())
            Next
        End Sub
    End Class

    ''' <summary>A button or menu item; Click really fires.</summary>
    Public Class ButtonItem
        Inherits BaseItem
        Public Property Image As Image

        Protected Friend Overrides Function CreateMenuItem() As ToolStripItem
            Dim mi = DirectCast(MyBase.CreateMenuItem(), ToolStripMenuItem)
            mi.Image = Image
            Return mi
        End Function
    End Class

    ''' <summary>A caption among items.</summary>
    Public Class LabelItem
        Inherits BaseItem
        Public Property ForeColor As Color = SystemColors.ControlText
        Public Property Font As Font
        Public Property TextAlignment As StringAlignment

        Protected Friend Overrides Function CreateMenuItem() As ToolStripItem
            Dim l As New ToolStripLabel(Text) With {.Name = Name, .ForeColor = ForeColor, .Enabled = Enabled}
            If Font IsNot Nothing Then l.Font = Font
            l.TextAlign = If(TextAlignment = StringAlignment.Center, ContentAlignment.MiddleCenter,
                             If(TextAlignment = StringAlignment.Far, ContentAlignment.MiddleRight, ContentAlignment.MiddleLeft))
            Return l
        End Function
    End Class

    ''' <summary>A slider between Minimum and Maximum, shown in a menu with its Text above it.</summary>
    Public Class SliderItem
        Inherits BaseItem
        Private _value As Integer
        Private _label As Label
        Public Property Minimum As Integer = 0
        Public Property Maximum As Integer = 100
        Public Property AutoCollapseOnClick As Boolean = True
        Public Event ValueChanged As EventHandler

        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(v As Integer)
                v = Math.Max(Minimum, Math.Min(Maximum, v))
                If v = _value Then Return
                _value = v
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged()
            If _label IsNot Nothing AndAlso Not _label.IsDisposed Then _label.Text = Text
        End Sub

        Protected Friend Overrides Function CreateMenuItem() As ToolStripItem
            Dim bar As New TrackBar With {.Minimum = Minimum, .Maximum = Maximum, .Value = Math.Max(Minimum, Math.Min(Maximum, Value)),
                                          .TickStyle = TickStyle.None, .Dock = DockStyle.Fill, .Enabled = Enabled}
            _label = New Label With {.Text = Text, .Dock = DockStyle.Top, .Height = 16, .TextAlign = ContentAlignment.MiddleCenter}
            Dim box As New Panel With {.Size = New Size(160, 46)}
            box.Controls.Add(bar)
            box.Controls.Add(_label)
            AddHandler bar.ValueChanged, Sub() Value = bar.Value
            Return New ToolStripControlHost(box) With {.Name = Name, .AutoSize = False, .Size = box.Size}
        End Function
    End Class

End Namespace
