' Stand-in for DevComponents DotNetBar (not served by any registry): the enumerations the
' project's designer files name. They only carry styling values.
Namespace DevComponents.DotNetBar
    Public Enum eCornerType
        Square
    End Enum
    ''' <summary>
    ''' Only the members the designer files name exist here; the suite's enumeration has more, such
    ''' as Office2007.
    ''' </summary>
    Public Enum eDotNetBarStyle
        [Default]
        Office2010
        Metro
        StyleManagerControlled
    End Enum
    Public Enum eStyle
        Metro
    End Enum
    Public Enum eColorSchemePart
        None
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
        BarBackground
        BarBackground2
        BarDockedBorder
        ItemText
    End Enum
    Public Enum eBorderType
        None
        SingleLine
        Etched
    End Enum
    Public Enum eStyleBorderType
        None
        Solid
    End Enum
    Public Enum eStyleTextAlignment
        Near
        Center
        Far
    End Enum
    Public Enum eButtonColor
        Flat
        BlueWithBackground
        BlueOrb
        Office2007WithBackground
        Office2010WithBackground
    End Enum
    Public Enum eTooltipColor
        System
        Gray
        Yellow
        Lemon
        Lime
    End Enum
    Public Enum eCheckBoxStyle
        CheckBox
        RadioButton
    End Enum
    Public Enum eWatermarkBehavior
        HideOnFocus
        HideNonEmpty
        HideNonFocused
    End Enum
    Public Enum eItemAlignment
        Near
        Far
    End Enum
    Public Enum ImageAlignment
        TopLeft
    End Enum
    Public Enum eShortcut
        None
        F2
        AltDown
    End Enum
    Public Enum eTipPosition
        Top
    End Enum
    Public Enum eTabStripAlignment
        Top
        Left
    End Enum
    Public Enum eBarType
        StatusBar
    End Enum
End Namespace

Namespace DevComponents.DotNetBar.Validator
    Public Enum eHighlightColor
        Blue
        Green
        Yellow
    End Enum
End Namespace

Namespace DevComponents.Editors
    Public Enum eDateTimePickerFormat
        [Short]
        [Custom]
    End Enum
End Namespace
