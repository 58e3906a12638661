' Stand-in for the SlideUI control library: a radio button that paints its mark and Text in
' ForeColor.
Public Class UIRadioButton
    Inherits RadioButton

    Public Property ColorScheme As UIColorSchemes
    Public Property Transparent As Boolean
    Public Property VirtualBufferRendered As Boolean

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        g.Clear(If(Transparent AndAlso Parent IsNot Nothing, Parent.BackColor, BackColor))
        g.SmoothingMode = SmoothingMode.AntiAlias
        Dim markSize As Integer = Math.Min(Font.Height, Height - 2)
        Dim mark As New Rectangle(1, (Height - markSize) \ 2, markSize - 1, markSize - 1)
        Using pen As New Pen(ForeColor), brush As New SolidBrush(ForeColor)
            g.DrawEllipse(pen, mark)
            If Checked Then
                g.FillEllipse(brush, Rectangle.Inflate(mark, -3, -3))
            End If
        End Using
        TextRenderer.DrawText(g, Text, Font, New Rectangle(mark.Right + 4, 0, Width - mark.Right - 4, Height),
                              ForeColor, TextFormatFlags.VerticalCenter)
    End Sub
End Class
