' Stand-in for the MyXPButton control library, which is not available here: a Button whose shape follows
' BtnShape (an ellipse clips it to an oval).
Imports System.Drawing.Drawing2D

Namespace Global.MyXPButton

    Public Class emunType
        Public Enum BtnShape
            Rectangle
            Ellipse
        End Enum

        Public Enum XPStyle
            [Default]
        End Enum
    End Class

    Public Class MyXPButton
        Inherits Button

        Private shape As emunType.BtnShape

        Public Property BtnStyle As emunType.XPStyle
        Public Property AdjustImageLocation As Point

        Public Property BtnShape As emunType.BtnShape
            Get
                Return shape
            End Get
            Set(ByVal value As emunType.BtnShape)
                shape = value
                Reshape()
            End Set
        End Property

        Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
            MyBase.OnSizeChanged(e)
            Reshape()
        End Sub

        Private Sub Reshape()
            If shape = emunType.BtnShape.Ellipse AndAlso Width > 0 AndAlso Height > 0 Then
                Dim oval As New GraphicsPath
                oval.AddEllipse(0, 0, Width, Height)
                Region = New Region(oval)
            Else
                Region = Nothing
            End If
        End Sub
    End Class

End Namespace
