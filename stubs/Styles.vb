' Stand-in for DevComponents DotNetBar (not served by any registry): style holders. Their
' members only keep the values the designer files give them.
Namespace DevComponents.DotNetBar
    ''' <summary>
    ''' Nothing here reads these values; in the suite an ElementStyle's colours, borders, corners
    ''' and alignment decide how the owning control is painted.
    ''' </summary>
    Public Class ElementStyle
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property BackColor As Color
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderTopColorSchemePart As eColorSchemePart
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property BorderTopWidth As Integer
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property TextColorSchemePart As eColorSchemePart
    End Class

    Public Class ColorEx
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    Public Class ItemStyleSimple
        Public Property Alignment As StringAlignment
        Public Property LineAlignment As StringAlignment
        Public Property BackColor1 As New ColorEx
        Public Property BorderColor As New ColorEx
        Public Property ForeColor As New ColorEx
        Public Property Border As eBorderType
        Public Property BorderWidth As Integer
        Public Property GradientAngle As Integer
        Public Property MarginTop As Integer
    End Class

    Public Class RoundRectangleShapeDescriptor
        Public Property CornerDiameter As Integer

        Public Sub New(ByVal iDiameter As Integer)
            CornerDiameter = iDiameter
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Rendering
    Public Class SuperTabLinearGradientColorTable
        Public Property AdaptiveGradient As Boolean
        Public Property Colors As Color()
    End Class

    Public Class SuperTabPanelItemColorTable
        Public Property Background As SuperTabLinearGradientColorTable
    End Class

    Public Class SuperTabPanelColorTable
        Public Property Bottom As SuperTabPanelItemColorTable
    End Class
End Namespace
