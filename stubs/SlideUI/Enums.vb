' Stand-in for the SlideUI control library: the enumerations that the program names.

''' <summary>Middle and Center both centre the text.</summary>
Public Enum VerticalAlignment
    Middle
    Center
    Bottom
End Enum

''' <summary>Kept as set on a UIButton; the stand-in has no table of schemes.</summary>
Public Enum UIColorSchemesCustom
    ColorScheme_Default
    Aurora
    BlackWhiteRed
    Custom5
    Custom7
    Dark
    Glacier
    MinimalBlackBluePurple
    Yellow
End Enum

''' <summary>Kept as set on a UIRadioButton.</summary>
Public Enum UIColorSchemes
    Style1
    Style2
End Enum

Public Enum UIMessageIcons
    ICON_MESSAGE_ERROR
End Enum
