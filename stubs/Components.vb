' Stand-in for DevComponents DotNetBar (not served by any registry): forms, tooltips, focus
' highlighter and the Metro style manager with its predefined themes.
Namespace DevComponents.DotNetBar
    Public Class SuperTooltipInfo
        Public Property HeaderText As String
        Public Property FooterText As String
        Public Property BodyText As String
        Public Property BodyImage As Image
        Public Property FooterImage As Image
        Public Property Color As eTooltipColor

        ''' <summary>
        ''' This stub ignores the header and footer visibility flags and the custom size, while
        ''' DotNetBar's SuperTooltipInfo keeps them.
        ''' </summary>
        Public Sub New(ByVal sHeader As String, ByVal sFooter As String, ByVal sBody As String, ByVal imgBody As Image, ByVal imgFooter As Image, ByVal eColor As eTooltipColor, ByVal bHeaderVisible As Boolean, ByVal bFooterVisible As Boolean, ByVal szCustom As Size)
            HeaderText = sHeader
            FooterText = sFooter
            BodyText = sBody
            BodyImage = imgBody
            FooterImage = imgFooter
            Color = eColor
        End Sub
    End Class

    ''' <summary>
    ''' Shows each control's tooltip body text as a plain tooltip.
    ''' </summary>
    Public Class SuperTooltip
        Inherits Component
        Private ReadOnly oTip As New ToolTip
        Public Property DefaultTooltipSettings As SuperTooltipInfo
        Public Property LicenseKey As String

        ''' <summary>
        ''' Only the body text is shown, as a plain Windows Forms tooltip, whereas DotNetBar's
        ''' SuperTooltip also draws the header, footer, images and colour.
        ''' </summary>
        Public Sub SetSuperTooltip(ByVal ctl As Control, ByVal info As SuperTooltipInfo)
            oTip.SetToolTip(ctl, If(info Is Nothing, Nothing, info.BodyText.Trim))
        End Sub
    End Class

    ''' <summary>
    ''' Holds the application's Metro colours: setting the shared MetroColorGeneratorParameters
    ''' changes what every StyleManager's MetroColorParameters reports.
    ''' </summary>
    Public Class StyleManager
        Inherits Component
        Public Property ManagerStyle As eStyle
        Public Shared Property MetroColorGeneratorParameters As Metro.ColorTables.MetroColorGeneratorParameters = Metro.ColorTables.MetroColorGeneratorParameters.GetAllPredefinedThemes()(0)

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
            Get
                Return MetroColorGeneratorParameters
            End Get
            Set(ByVal value As Metro.ColorTables.MetroColorGeneratorParameters)
                MetroColorGeneratorParameters = value
            End Set
        End Property
    End Class

    Public Class Balloon
        Inherits Form
        Public Property BackColor2 As Color
        Public Property CaptionFont As Font
        Public Property ShowCloseButton As Boolean
        Public Property TipPosition As eTipPosition
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro
    Public Class MetroForm
        Inherits Form
        Public Property TitleText As String
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables
    Public Class MetroColorGeneratorParameters
        Public Property ThemeName As String = ""
        Public Property CanvasColor As Color
        Public Property BaseColor As Color

        Public Sub New(ByVal cCanvas As Color, ByVal cBase As Color)
            CanvasColor = cCanvas
            BaseColor = cBase
        End Sub

        Private Sub New(ByVal sName As String, ByVal cCanvas As Color, ByVal cBase As Color)
            Me.New(cCanvas, cBase)
            ThemeName = sName
        End Sub

        Public Shared Function GetAllPredefinedThemes() As MetroColorGeneratorParameters()
            Return New MetroColorGeneratorParameters() {
                New MetroColorGeneratorParameters("Default", Color.White, Color.FromArgb(43, 87, 154)),
                New MetroColorGeneratorParameters("Steel Blue", Color.White, Color.SteelBlue),
                New MetroColorGeneratorParameters("Forest Green", Color.White, Color.ForestGreen),
                New MetroColorGeneratorParameters("Dark Red", Color.White, Color.DarkRed),
                New MetroColorGeneratorParameters("Orange", Color.White, Color.DarkOrange),
                New MetroColorGeneratorParameters("Purple", Color.White, Color.FromArgb(128, 57, 123)),
                New MetroColorGeneratorParameters("Black", Color.White, Color.Black)}
        End Function
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Validator
    Public Class Highlighter
        Inherits Component
        Public Property ContainerControl As Control
        Public Property FocusHighlightColor As eHighlightColor
        Public Property LicenseKey As String

        ''' <summary>
        ''' The body is empty in this stub, so no control is highlighted on focus, unlike DotNetBar,
        ''' which paints the focus highlight.
        ''' </summary>
        Public Sub SetHighlightOnFocus(ByVal ctl As Control, ByVal bHighlight As Boolean)
        End Sub
    End Class
End Namespace
