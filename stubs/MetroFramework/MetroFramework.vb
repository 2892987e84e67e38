' Stand-in for the MetroFramework UI library, which no package registry here serves: plain Windows
' Forms controls with only the members that the program's forms use.
Namespace MetroFramework
    Public Enum MetroColorStyle
        Blue
    End Enum

    Public Enum MetroThemeStyle
        Light
    End Enum
End Namespace

Namespace MetroFramework.Forms
    Public Class MetroForm
        Inherits Form
    End Class
End Namespace

Namespace MetroFramework.Controls
    Public Class MetroLabel
        Inherits Label
    End Class

    Public Class MetroButton
        Inherits Button
        Public Property UseSelectable As Boolean
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
    End Class

    Public Class MetroTextBox
        Inherits TextBox
        Public ReadOnly Property CustomButton As New MetroButton
        Public Property UseCustomBackColor As Boolean
        Public Property UseCustomForeColor As Boolean
        Public Property UseSelectable As Boolean
        Public Property WaterMarkColor As Color
        Public Property WaterMarkFont As Font
    End Class
End Namespace
