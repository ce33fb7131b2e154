' Stand-in for DevExpress's shared look-and-feel and appearance settings: plain properties that keep their value.
Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseImage As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class AppearanceObject
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BorderColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property Image As Image
        Public ReadOnly Property Options As New AppearanceOptions
    End Class
End Namespace

Namespace DevExpress.LookAndFeel
    Public Enum LookAndFeelStyle
        Flat
        UltraFlat
        Style3D
        Office2003
        Skin
    End Enum

    Public Class UserLookAndFeel
        Public Property SkinName As String
        Public Property SkinMaskColor As Color
        Public Property SkinMaskColor2 As Color
        Public Property Style As LookAndFeelStyle
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class
End Namespace
