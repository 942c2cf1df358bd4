' Stand-in for the DevComponents DotNetBar library, written from the program's callers:
' the enumerations the program's forms set.
Namespace DevComponents.DotNetBar
    ''' <summary>
    ''' Members without an explicit value are numbered from zero in declaration order. eBorderSide
    ''' alone is a bit set: each side is a power of two that PanelEx tests with And, and All (15) is
    ''' the sum of the four.
    ''' </summary>
    Public Enum eBackgroundImagePosition
        Stretch
        Tile
        TopRight
    End Enum
    Public Enum eBorderSide
        None = 0
        Left = 1
        Right = 2
        Top = 4
        Bottom = 8
        All = 15
    End Enum
    Public Enum eBorderType
        None
        Etched
        RaisedInner
        SingleLine
    End Enum
    Public Enum eButtonColor
        Flat
        Blue
        BlueOrb
        BlueWithBackground
        MagentaWithBackground
        Office2007WithBackground
        Orange
        OrangeWithBackground
    End Enum
    Public Enum eButtonStyle
        [Default]
        ImageAndText
    End Enum
    Public Enum eCheckBoxPosition
        Left
        Right
    End Enum
    Public Enum eCheckBoxStyle
        CheckBox
        RadioButton
    End Enum
    Public Enum eColorSchemePart
        None
        BarBackground
        BarBackground2
        BarDockedBorder
        BarDockedText
        Border
        DockSiteBackColor2
        ItemBackground
        ItemBackground2
        ItemBorder
        ItemPressedBackground
        ItemPressedBackground2
        ItemPressedBorder
        ItemPressedText
        ItemText
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
        TabItemSelectedBackground
        TabItemSelectedBackground2
    End Enum
    Public Enum eCornerType
        Square
        Rounded
    End Enum
    Public Enum eDotNetBarStyle
        OfficeXP
        Office2000
        Office2003
        VS2005
        Office2007
        Office2010
        VS2010
        Metro
        StyleManager
        StyleManagerControlled
        VisualStudio2012Light
    End Enum
    Public Enum eImagePosition
        Left
        Right
        Top
        Bottom
    End Enum
    Public Enum eItemAlignment
        Near
        Center
        Far
    End Enum
    Public Enum eNotificationMarkPosition
        TopRight
        TopLeft
    End Enum
    Public Enum eOrientation
        Horizontal
        Vertical
    End Enum
    Public Enum eShortcut
        None
        F2
        AltDown
    End Enum
    Public Enum eStyle
        Office2007Blue
    End Enum
    Public Enum eStyleBackgroundImage
        Stretch
        ImageMiddleCenter
        TopLeft
        TopRight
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
    Public Enum eSuperTabLayoutType
        SingleLine
        SingleLineFit
        MultiLine
    End Enum
    Public Enum eSuperTabStyle
        Office2007
        BackstageForm
        EclipseOffice
        ExplorerToolbar
        Office2010BackstageBlue
        VisualStudio2005Dock
        Windows7Taskbar
    End Enum
    Public Enum eSymbolSet
        Awesome
        Material
    End Enum
    Public Enum eTabItemColor
        [Default]
        Green
    End Enum
    Public Enum eTabLayoutType
        FitContainer
        FixedWithNavigationBox
    End Enum
    Public Enum eTabStripAlignment
        Top
        Bottom
        Left
        Right
    End Enum
    Public Enum eTabStripStyle
        Flat
    End Enum
    Public Enum eToastGlowColor
        None
        Red
        Blue
        Green
    End Enum
    Public Enum eToastPosition
        TopLeft
        TopCenter
        TopRight
        MiddleCenter
        BottomLeft
        BottomCenter
        BottomRight
    End Enum
    Public Enum eTooltipColor
        [Default]
        Blue
        Fuchsia
        Gray
        Lemon
        Office2003
        Office2007
        White
        Yellow
    End Enum
End Namespace

Namespace DevComponents.DotNetBar.Metro
    Public Enum eMetroTileColor
        [Default]
    End Enum
End Namespace
