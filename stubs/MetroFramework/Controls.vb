' Stand-in for MetroFramework's styled controls: the Windows Forms controls they stand for, with the style settings kept.
Namespace MetroFramework
    Public Enum MetroColorStyle
        Blue
        Lime
    End Enum

    Public Enum MetroThemeStyle
        Light
        Dark
    End Enum

    Public Enum MetroTextBoxSize
        Small
        Medium
    End Enum

    Public Enum MetroComboBoxSize
        Small
        Medium
    End Enum

    Public Enum MetroDateTimeSize
        Small
        Medium
    End Enum
End Namespace

Namespace MetroFramework.Controls
    Public Class MetroTextBox
        Inherits TextBox
        Public Property FontSize As MetroTextBoxSize
        Public Property Icon As Image
        ''' <summary>
        ''' PromptText is only stored here and an empty box shows nothing, unlike MetroFramework's
        ''' MetroTextBox, which draws this text as a hint while the box is empty.
        ''' </summary>
        Public Property PromptText As String
        Public Property UseCustomBackColor As Boolean
        Public Property UseCustomForeColor As Boolean
        Public Property UseSelectable As Boolean
    End Class

    Public Class MetroLabel
        Inherits Label
        Public Property UseCustomBackColor As Boolean
        Public Property UseCustomForeColor As Boolean
        Public Property UseStyleColors As Boolean
        Public Property WrapToLine As Boolean
    End Class

    Public Class MetroComboBox
        Inherits ComboBox
        Public Property FontSize As MetroComboBoxSize
        Public Property PromptText As String
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
        Public Property UseCustomBackColor As Boolean
        Public Property UseCustomForeColor As Boolean
        Public Property UseSelectable As Boolean
        Public Property UseStyleColors As Boolean
    End Class

    Public Class MetroDateTime
        Inherits DateTimePicker
        Public Property FontSize As MetroDateTimeSize
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
        Public Property UseCustomBackColor As Boolean
        Public Property UseCustomForeColor As Boolean
    End Class

    Public Class MetroRadioButton
        Inherits RadioButton
        Public Property DisplayFocus As Boolean
        Public Property Style As MetroColorStyle
        Public Property UseCustomBackColor As Boolean
        Public Property UseCustomForeColor As Boolean
        Public Property UseSelectable As Boolean
    End Class
End Namespace
