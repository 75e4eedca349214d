' A small working stand-in for the DevComponents DotNetBar controls, written from the program's
' uses (weldetra/src). Enumerations: only the values the program names are declared; values
' the designer code casts from numbers (CType(8, eDotNetBarStyle)) need no name. The styling
' enums are stored by the controls and change nothing visible.

Namespace DevComponents.DotNetBar

    Public Enum eDotNetBarStyle
        OfficeXP = 0
        Office2003 = 1
        VS2005 = 2
        Office2007 = 3
        Office2010 = 4
        Windows7 = 5
        Metro = 6
        OfficeMobile2014 = 7
        StyleManagerControlled = 10
    End Enum

    Public Enum eCornerType
        Square = 1
        Rounded = 2
    End Enum

    Public Enum eStyleBorderType
        Solid = 1
    End Enum

    Public Enum eColorSchemePart
        PanelBackground = 1
        PanelBackground2 = 2
        PanelBorder = 3
        PanelText = 4
        BarBackground = 5
        BarBackground2 = 6
        BarDockedBorder = 7
        ItemText = 8
    End Enum

    Public Enum eStyleTextAlignment
        Near = 0
        Center = 1
    End Enum

    Public Enum eButtonColor
        Blue = 1
        BlueOrb = 2
        BlueWithBackground = 4
        Flat = 5
        Magenta = 6
        Office2007WithBackground = 7
        OrangeWithBackground = 8
    End Enum

    ''' <summary>0 (no name) is the default: a plain check box.</summary>
    Public Enum eCheckBoxStyle
        RadioButton = 1
    End Enum

    ''' <summary>0 (no name) is the default: a top-level item that has an image shows the image only.</summary>
    Public Enum eButtonStyle
        ImageAndText = 1
        TextOnlyAlways = 2
    End Enum

    Public Enum eBorderType
        SingleLine = 1
    End Enum

    Public Enum eBarType
        MenuBar = 1
        StatusBar = 2
    End Enum

    Public Enum eDockSide
        Top = 1
        Document = 5
    End Enum

    Public Enum eBorderSide
        Bottom = 8
    End Enum

    ''' <summary>0 (no name) is the default: tabs along the top.</summary>
    Public Enum eTabStripAlignment
        Left = 1
    End Enum

    ''' <summary>The program only casts the number 6 to this type; an enum needs one named member.</summary>
    Public Enum eSuperTabStyle
        Style6 = 6
    End Enum

    Public Enum eStyle
        Office2010Blue = 1
    End Enum

    ''' <summary>The program only casts the number 2 to this type and assigns it to ListBox.SelectionMode,
    ''' where 2 is MultiSimple.</summary>
    Public Enum eSelectionMode
        MultiSimple = 2
    End Enum

    Public Enum eMenuVisibility
        VisibleAlways = 1
    End Enum

    Public Enum eShortcut
        AltDown = 1
    End Enum

End Namespace

Namespace DevComponents.DotNetBar.Keyboard

    Public Enum TouchKeyboardStyle
        ExtendedNumericKeypad = 1
    End Enum

End Namespace

Namespace DevComponents.Editors

    Public Enum eDateTimePickerFormat
        [Long] = 1
    End Enum

End Namespace
