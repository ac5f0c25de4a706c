' Stand-in for the Infragistics WinForms controls (Infragistics.Win), written from Form1's calls:
' an appearance keeps what the designer sets, and the grid puts its colours and font on Windows Forms styles.
Namespace Infragistics.Win

    Public Enum DefaultableBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum GradientStyle
        [Default]
        Horizontal
        ForwardDiagonal
        HorizontalBump
    End Enum

    Public Enum GradientAlignment
        [Default]
    End Enum

    Public Enum UIElementBorderStyle
        [Default]
        Dotted
        Raised
        RaisedSoft
    End Enum

    Public Class Appearance
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property BackGradientAlignment As GradientAlignment
        Public Property ForeColor As Color
        Public Property BorderColor As Color
        Public ReadOnly Property FontData As New FontData()
        Public Property TextHAlignAsString As String
        Public Property TextVAlignAsString As String
    End Class

    Public Class FontData
        Public Property Name As String
        Public Property SizeInPoints As Single
        Public Property BoldAsString As String
    End Class
End Namespace
