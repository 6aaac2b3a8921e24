' Stand-in for the Dotnetrix.Controls tab library, which is not available here: a TabControl that draws
' its tabs in TabColor and the selected one in SelectedTabColor, and a plain TabPage.
Namespace Global.Dotnetrix.Controls

    Public Enum TabAppearanceEX
        Normal
        Flat1
    End Enum

    Public Class TabControlEX
        Inherits TabControl

        Public Shadows Property Appearance As TabAppearanceEX
        Public Property RotateThemedTabPageTexture As Boolean
        Public Property SelectedTabColor As Color = SystemColors.Control
        Public Property SelectedTabFontStyle As FontStyle = FontStyle.Regular
        Public Property TabColor As Color = SystemColors.Control
        Public Property UseVisualStyles As Boolean
        Public Property FlatBorderColor As Color

        Public Sub New()
            DrawMode = TabDrawMode.OwnerDrawFixed
        End Sub

        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            Dim selected As Boolean = (e.Index = SelectedIndex)
            Using back As New SolidBrush(If(selected, SelectedTabColor, TabColor))
                e.Graphics.FillRectangle(back, e.Bounds)
            End Using
            Using tabFont As New Font(Font, If(selected, SelectedTabFontStyle, FontStyle.Regular))
                TextRenderer.DrawText(e.Graphics, TabPages(e.Index).Text, tabFont, e.Bounds, Color.White, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End Using
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class TabPageEX
        Inherits TabPage
    End Class

End Namespace
