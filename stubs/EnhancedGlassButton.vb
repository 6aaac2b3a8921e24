' Stand-in for the EnhancedGlassButton library's GlassButton, which is not available here: a plain Button
' with the extra members the forms' designers set.
Namespace Global.EnhancedGlassButton

    Public Class GlassButton
        Inherits Button

        Public Property CornerRadius As Integer
        Public Property InnerBorderColor As Color
        Public Property AlternativeFocusBorderColor As Color
    End Class

End Namespace
