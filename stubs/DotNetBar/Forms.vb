' Stand-in for DevComponents DotNetBar, written for this project: the styled forms
' (MetroForm, MetroAppForm), plain Form subclasses.
Namespace DevComponents.DotNetBar.Metro

    ''' <summary>A Form; TitleText sets the caption, Sizable lets the user resize it.</summary>
    Public Class MetroForm
        Inherits Form
        Public Property FlattenMDIBorder As Boolean

        Public Property Sizable As Boolean
            Get
                Return FormBorderStyle = FormBorderStyle.Sizable OrElse FormBorderStyle = FormBorderStyle.SizableToolWindow
            End Get
            Set(value As Boolean)
                FormBorderStyle = If(value, FormBorderStyle.Sizable, FormBorderStyle.FixedSingle)
            End Set
        End Property

        Public Property TitleText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
    End Class

    Public Class MetroAppForm
        Inherits MetroForm
    End Class

End Namespace
