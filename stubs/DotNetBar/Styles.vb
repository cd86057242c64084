' Stand-in for DevComponents DotNetBar, written for this project: the style enums and
' style holders that designers set. They only keep their values.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar

    Public Enum eButtonColor
        Flat
        Orange
        OrangeWithBackground
        BlueWithBackground
        BlueOrb
    End Enum

    Public Enum eDotNetBarStyle
        OfficeXP
        Office
        Office2000
        Office2007
        Office2010
        Metro
        StyleManagerControlled
    End Enum

    Public Enum eStyle
        Metro
    End Enum

    Public Enum eCornerType
        Square
        Rounded
        Diagonal
    End Enum

    Public Enum eBorderType
        SingleLine
        RaisedInner
    End Enum

    Public Enum eStyleBorderType
        Solid
        Dash
        Dot
        DashDot
    End Enum

    Public Enum eColorSchemePart
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
        ItemText
        FormText
        CategoryGroupText
        CategoryGroupBackground
    End Enum

    Public Enum eImagePosition
        Left
        Right
    End Enum

    ''' <summary>Visual style of a control (background, border, corners): plain values.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class ElementStyle
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType
        Public Property CornerTypeTopLeft As eCornerType
        Public Property CornerTypeTopRight As eCornerType
        Public Property CornerTypeBottomLeft As eCornerType
        Public Property CornerTypeBottomRight As eCornerType
        Public Property CornerDiameter As Integer
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property BorderRightWidth As Integer
    End Class

End Namespace
