' Stand-in for the Infragistics Win controls library, which is not available here: plain enums
' and the Appearance settings object that the window's Designer file sets. They only hold values.

Public Class Appearance
    Public Property BackColor As Color
    Public Property BackColor2 As Color
    Public Property BorderColor As Color
    Public Property ForeColor As Color
    Public Property BackGradientStyle As GradientStyle
    Public Property BackGradientAlignment As GradientAlignment
    Public Property TextTrimming As TextTrimming
    Public Property TextHAlignAsString As String
End Class

Public Enum DefaultableBoolean
    [Default]
    [True]
    [False]
End Enum

Public Enum UIElementBorderStyle
    [Default]
    Solid
    Dotted
    Rounded3
End Enum

Public Enum GradientStyle
    [Default]
    Vertical
    Horizontal
End Enum

Public Enum GradientAlignment
    [Default]
    Element
End Enum

Public Enum TextTrimming
    [Default]
    Word
End Enum

Public Enum HeaderStyle
    [Default]
    WindowsXPCommand
End Enum

Public Enum EmbeddableElementDisplayStyle
    [Default]
    Office2007
End Enum
