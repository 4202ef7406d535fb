' Stand-in for the DevComponents DotNetBar UI library (no registry serves it): the enums the program uses.

Namespace DevComponents.DotNetBar
    Public Enum eStyle
        Metro = 9
        Office2013 = 10
        VisualStudio2012Light = 11
        VisualStudio2012Dark = 12
        OfficeMobile2014 = 13
    End Enum

    Public Enum eDotNetBarStyle
        StyleManagerControlled
        Office2007
        Office2010
        Windows7
        Metro
    End Enum

    Public Enum eBorderType
        SingleLine
        RaisedInner
    End Enum

    Public Enum eButtonColor
        Flat
        BlueOrb
        BlueWithBackground
        OrangeWithBackground
        Magenta
    End Enum

    Public Enum eCheckBoxStyle
        CheckBox
        RadioButton
    End Enum

    Public Enum eColorSchemePart
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
        ItemText
    End Enum

    Public Enum eCornerType
        Square
        Rounded
    End Enum

    Public Enum eOrientation
        Horizontal
        Vertical
    End Enum

    Public Enum eProgressItemType
        Standard
        Marquee
    End Enum

    Public Enum eScrollBarAppearance
        ApplicationScroll
    End Enum

    Public Enum eStyleBorderType
        Solid
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    ''' <summary>
    ''' Only Material is declared here, while DotNetBar's own eSymbolSet also offers Awesome, so
    ''' that symbol set cannot be chosen in this stub.
    ''' </summary>
    Public Enum eSymbolSet
        Material
    End Enum

    Public Enum eToastGlowColor
        Blue
        Green
        Red
    End Enum

    Public Enum eToastPosition
        TopCenter
        MiddleCenter
        BottomRight
    End Enum

    Public Enum eTooltipColor
        Yellow
        Lemon
        Gray
        Office2003
    End Enum
End Namespace

Namespace DevComponents.DotNetBar.Controls
    Public Enum eAlertPosition
        TopRight
    End Enum

    Public Enum eDesktopAlertColor
        Red
    End Enum

    Public Enum eWarningBoxColorScheme
        Yellow
    End Enum
End Namespace
