' Stand-in for the BlueActivity.Controls library (AlphaGradientPanel and its colour entries), which is not
' available here: a Panel that paints its Colors as a gradient, with the members the forms' designers set.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace Global.BlueActivity.Controls

    <Flags()> Public Enum Corner
        None = 0
        TopLeft = 1
        TopRight = 2
        BottomLeft = 4
        BottomRight = 8
    End Enum

    Public Enum ImagePosition
        Center
        Centered
        Right
        Top
    End Enum

    ''' <summary>One colour of an AlphaGradientPanel's gradient.</summary>
    Public Class ColorWithAlpha
        Inherits Component

        Public Property Alpha As Integer = 255
        Public Property Color As Color = Color.White
        Public Property Parent As Control

        Public Function ToColor() As Color
            Return Color.FromArgb(Alpha, Color)
        End Function
    End Class

    Public Class AlphaGradientPanel
        Inherits Panel

        Public ReadOnly Property Colors As New List(Of ColorWithAlpha)
        Public Property Border As Boolean
        Public Property BorderColor As Color = SystemColors.ActiveBorder
        Public Property ContentPadding As Padding
        Public Property CornerRadius As Integer
        Public Property Corners As Corner
        Public Property Gradient As Boolean = True
        Public Property GradientMode As LinearGradientMode = LinearGradientMode.Vertical
        Public Property GradientOffset As Single = 1.0!
        Public Property GradientSize As Size
        Public Property GradientWrapMode As WrapMode = WrapMode.Tile
        Public Property Grayscale As Boolean
        Public Property Image As Image
        Public Property ImageAlpha As Integer = 75
        Public Property ImagePadding As Padding
        Public Property ImagePosition As ImagePosition
        Public Property ImageSize As Size
        Public Property Rounded As Boolean

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim area As New Rectangle(0, 0, Width - 1, Height - 1)
            If area.Width <= 0 OrElse area.Height <= 0 Then Return
            Using path As GraphicsPath = Outline(area)
                If Colors.Count > 0 Then
                    Dim shades As Color() = Colors.ConvertAll(Function(c) c.ToColor()).ToArray()
                    If Not Gradient OrElse shades.Length = 1 Then
                        Using brush As New SolidBrush(shades(0))
                            e.Graphics.FillPath(brush, path)
                        End Using
                    Else
                        Using brush As New LinearGradientBrush(area, shades(0), shades(shades.Length - 1), GradientMode)
                            Dim blend As New ColorBlend(shades.Length)
                            blend.Colors = shades
                            blend.Positions = Enumerable.Range(0, shades.Length).Select(Function(i) CSng(i / (shades.Length - 1))).ToArray()
                            brush.InterpolationColors = blend
                            e.Graphics.FillPath(brush, path)
                        End Using
                    End If
                End If
                If Image IsNot Nothing Then
                    e.Graphics.DrawImage(Image, New Rectangle(ImagePadding.Left, ImagePadding.Top, ImageSize.Width, ImageSize.Height))
                End If
                If Border Then
                    Using pen As New Pen(BorderColor)
                        e.Graphics.DrawPath(pen, path)
                    End Using
                End If
            End Using
        End Sub

        Private Function Outline(ByVal area As Rectangle) As GraphicsPath
            Dim path As New GraphicsPath
            Dim d As Integer = Math.Min(CornerRadius * 2, Math.Min(area.Width, area.Height))
            If Not Rounded OrElse d <= 0 Then
                path.AddRectangle(area)
                Return path
            End If
            AddCorner(path, Corner.TopLeft, area.Left, area.Top, d, 180)
            AddCorner(path, Corner.TopRight, area.Right - d, area.Top, d, 270)
            AddCorner(path, Corner.BottomRight, area.Right - d, area.Bottom - d, d, 0)
            AddCorner(path, Corner.BottomLeft, area.Left, area.Bottom - d, d, 90)
            path.CloseFigure()
            Return path
        End Function

        Private Sub AddCorner(ByVal path As GraphicsPath, ByVal which As Corner, ByVal x As Integer, ByVal y As Integer, ByVal d As Integer, ByVal angle As Integer)
            If (Corners And which) = which Then
                path.AddArc(x, y, d, d, angle, 90)
            Else
                Dim px As Integer = If(angle = 180 OrElse angle = 90, x, x + d)
                Dim py As Integer = If(angle = 180 OrElse angle = 270, y, y + d)
                path.AddLine(px, py, px, py)
            End If
        End Sub
    End Class

End Namespace
