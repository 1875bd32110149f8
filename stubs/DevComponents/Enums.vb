' Stand-in for DevComponents DotNetBar's enumerations (not served by any registry): the values the program names.
Namespace DotNetBar
    Public Enum eBarType
        DockWindow
        StatusBar
    End Enum
    <Flags> Public Enum eBorderSide
        None = 0
        Left = 1
        Right = 2
        Top = 4
        Bottom = 8
    End Enum
    Public Enum eBorderType
        Etched
        SingleLine
    End Enum
    Public Enum eBubbleButtonAlignment
        Bottom
    End Enum
    Public Enum eButtonColor
        BlueWithBackground
        Office2007WithBackground
        OrangeWithBackground
    End Enum
    Public Enum eButtonStyle
        ImageAndText
    End Enum
    Public Enum eButtonTextAlignment
        Left
    End Enum
    Public Enum eCheckBoxStyle
        CheckBox
        RadioButton
    End Enum
    Public Enum eColorSchemePart
        BarBackground
        BarBackground2
        BarDockedBorder
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum
    Public Enum eCornerType
        Rounded
        Square
    End Enum
    Public Enum eDockSide
        Bottom
        Document
        Left
        Right
        Top
    End Enum
    Public Enum eDotNetBarStyle
        Office2010
        StyleManagerControlled
    End Enum
    Public Enum eGrabHandleStyle
        Caption
        Lines
        ResizeHandle
    End Enum
    Public Enum eHorizontalAlignment
        Left
    End Enum
    Public Enum eHorizontalItemsAlignment
        Right
    End Enum
    Public Enum eHotTrackingStyle
        Image
    End Enum
    Public Enum eImagePosition
        Left
        Right
        Top
    End Enum
    Public Enum eItemAlignment
        Far
    End Enum
    Public Enum eLayoutType
        DockContainer
        Toolbar
    End Enum
    Public Enum eMenuVisibility
        VisibleAlways
    End Enum
    Public Enum eOrientation
        Horizontal
        Vertical
    End Enum
    Public Enum ePopupSide
        Bottom
    End Enum
    Public Enum eProgressItemType
        Standard
    End Enum
    Public Enum eShortcut
        CtrlA
        CtrlC
        CtrlV
        CtrlX
        CtrlY
        CtrlZ
        Del
        F1
        Ins
    End Enum
    Public Enum eStyle
        Office2007Black
        Office2007Blue
        Office2007Silver
        Office2007VistaGlass
        Office2010Blue
        Office2010Silver
        Windows7Blue
    End Enum
    Public Enum eStyleBorderType
        Solid
    End Enum
    Public Enum eStyleTextAlignment
        Center
        Far
        Near
    End Enum
    Public Enum eTabCloseButtonPosition
        Right
    End Enum
    Public Enum eTabItemColor
        Blue
    End Enum
    Public Enum eTabLayoutType
        FixedWithNavigationBox
    End Enum
    Public Enum eTabStripAlignment
        Bottom
    End Enum
    Public Enum eTabStripStyle
        Office2007Document
        VS2005Dock
    End Enum
    Public Enum eTooltipColor
        Green
        Lemon
        Red
        System
        Yellow
    End Enum
    Public Enum eVerticalItemsAlignment
        Middle
    End Enum
End Namespace
Namespace AdvTree
    Public Enum eNodeExpandVisibility
        Auto
        Visible
        Hidden
    End Enum
End Namespace
Namespace Editors
    Public Enum eHorizontalAlignment
        Left
        Center
        Right
    End Enum
End Namespace
