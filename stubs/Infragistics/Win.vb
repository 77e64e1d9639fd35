' Stand-in for the Infragistics WinForms controls, which no package registry here serves: the
' shared appearance settings and enumerations. Look-only settings are accepted and kept; they do
' not change what is drawn.
Namespace Infragistics.Win

    Public Class Appearance
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackGradientAlignment As GradientAlignment
        Public Property BackGradientStyle As GradientStyle
        Public Property BorderColor As Color
        Public Property ForeColor As Color
        Public Property Image As Object
        Public Property TextHAlignAsString As String
        Public Property TextVAlignAsString As String
        Public Property TextTrimming As TextTrimming
        Public Property ThemedElementAlpha As Alpha
        Public ReadOnly Property FontData As New FontData
    End Class

    Public Class FontData
        Public Property BoldAsString As String
        Public Property Name As String
        Public Property SizeInPoints As Single
    End Class

    Public Enum DefaultableBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum Alpha
        [Default]
        Transparent
    End Enum

    Public Enum GradientAlignment
        [Default]
        Element
    End Enum

    ''' <summary>
    ''' Holds only three members, whereas the Infragistics GradientStyle also has further styles
    ''' such as Elliptical and Circular.
    ''' </summary>
    Public Enum GradientStyle
        [Default]
        Horizontal
        Vertical
    End Enum

    Public Enum HeaderStyle
        [Default]
        Standard
        WindowsXPCommand
    End Enum

    Public Enum TextPlacement
        [Default]
        RightOfImage
    End Enum

    Public Enum TextTrimming
        [Default]
        EllipsisCharacter
    End Enum

    Public Enum UIElementBorderStyle
        [Default]
        None
        Dotted
        Solid
    End Enum

End Namespace
