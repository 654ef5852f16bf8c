' Stand-in for the control library's shared look: the Appearance and the enums that the
' designer sets. They only hold the values; the stand-in controls draw as Windows Forms does.
Namespace Infragistics.Win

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
        [False]
    End Enum

    Public Enum UIElementBorderStyle
        Solid
        Dotted
    End Enum

    Public Enum GradientStyle
        Vertical
        Horizontal
    End Enum

    Public Enum GradientAlignment
        Element
    End Enum

    Public Enum TextTrimming
        EllipsisCharacter
    End Enum

    Public Enum HeaderStyle
        WindowsXPCommand
    End Enum

End Namespace
