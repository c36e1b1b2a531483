' Stand-in for the commercial DevComponents DotNetBar library: the enumerations the
' Tastendruck designers set. Only the values they use.
Namespace DevComponents.DotNetBar
    Public Enum eCornerType
        Square
    End Enum

    Public Enum eSymbolSet
        Awesome
        Material
    End Enum

    Public Enum eNotificationMarkPosition
        TopRight
        TopCenter
    End Enum

    Public Enum eItemAlignment
        Near
        [Far]
    End Enum

    Public Enum eStyle
        Metro
    End Enum

    Public Enum eButtonColor
        BlueOrb
        Flat
    End Enum

    Public Enum eDotNetBarStyle
        StyleManagerControlled
    End Enum

    Public Enum eTabStripAlignment
        Top
        Left
    End Enum

    Public Enum eSuperTabLayoutType
        SingleLine
    End Enum

    Public Enum eSuperTabStyle
        VisualStudio2010Document
    End Enum

    Public Enum eCheckBoxStyle
        CheckBox
        RadioButton
    End Enum

    Public Enum eCheckBoxPosition
        Left
        Right
    End Enum

    Public Enum eBorderType
        None
        SingleLine
    End Enum

    Public Enum eColorSchemePart
        None
        PanelBorder
        PanelText
    End Enum

    Public Enum eToastGlowColor
        None
        Red
    End Enum

    Public Enum eToastPosition
        MiddleCenter
    End Enum

    ' A shortcut's value is the key combination it stands for.
    Public Enum eShortcut
        None = 0
        F2 = Keys.F2
        ShiftF1 = Keys.Shift Or Keys.F1
    End Enum
End Namespace

Namespace DevComponents.DotNetBar.Metro
    Public Enum eMetroTileColor
        None
        Blue
        Brown
        Crimson
        DarkOrange
        Green
        LightGreen
        Olive
        Pink
        Purple
        Teal
        Yellow
    End Enum
End Namespace
