' Stand-in for the third-party Glass.GlassButton control, which can't be had here: a plain Button
' that draws the colours the designer sets as its outer and inner borders and, under the mouse, a glow.
Public Class GlassButton
    Inherits Button

    Public Property GlowColor As Color = Color.White
    Public Property InnerBorderColor As Color = Color.Black
    Public Property OuterBorderColor As Color = Color.White

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim bounds As Rectangle = New Rectangle(0, 0, Width - 1, Height - 1)
        If Enabled AndAlso bounds.Contains(PointToClient(Control.MousePosition)) Then
            Using glowBrush As New SolidBrush(Color.FromArgb(64, GlowColor))
                e.Graphics.FillRectangle(glowBrush, 0, 0, Width, Height \ 2)
            End Using
        End If
        Using outerPen As New Pen(OuterBorderColor), innerPen As New Pen(InnerBorderColor)
            e.Graphics.DrawRectangle(outerPen, bounds)
            bounds.Inflate(-1, -1)
            e.Graphics.DrawRectangle(innerPen, bounds)
        End Using
    End Sub
End Class
