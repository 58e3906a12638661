' Stand-in for the SlideUI control library: a button that paints itself as a rounded rectangle
' from its colour properties, with the Clicked colours while the mouse holds it down.
Public Class UIButton
    Inherits Button

    Private mNormalStartColor As Color = Color.White
    Private mNormalEndColor As Color = Color.Gainsboro
    Private mNormalBorderColor As Color = Color.Gray
    Private mNormalForeColor As Color = Color.Black
    Private mClickedStartColor As Color = Color.Gainsboro
    Private mClickedEndColor As Color = Color.Gray
    Private mClickedBorderColor As Color = Color.DimGray
    Private mClickedForeColor As Color = Color.Black
    Private mCornerRadius As Integer
    Private mTextPadding As Integer
    Private mGradientButton As Boolean = True
    Private mHideNormalBg As Boolean
    Private mHideClickedBg As Boolean
    Private mTransparent As Boolean
    Private mTextHorizontalAlignment As HorizontalAlignment = HorizontalAlignment.Center
    Private mTextVerticalAlignment As VerticalAlignment = VerticalAlignment.Middle
    Private pressed As Boolean

    Public Property ColorScheme As UIColorSchemesCustom
    Public Property VirtualBufferRendered As Boolean

    ''' <summary>Sets a field that the painting reads, then repaints the button.</summary>
    Private Sub Change(Of T)(ByRef field As T, value As T)
        field = value
        Invalidate()
    End Sub

    Public Property NormalStartColor As Color
        Get
            Return mNormalStartColor
        End Get
        Set(value As Color)
            Change(mNormalStartColor, value)
        End Set
    End Property

    Public Property NormalEndColor As Color
        Get
            Return mNormalEndColor
        End Get
        Set(value As Color)
            Change(mNormalEndColor, value)
        End Set
    End Property

    Public Property NormalBorderColor As Color
        Get
            Return mNormalBorderColor
        End Get
        Set(value As Color)
            Change(mNormalBorderColor, value)
        End Set
    End Property

    Public Property NormalForeColor As Color
        Get
            Return mNormalForeColor
        End Get
        Set(value As Color)
            Change(mNormalForeColor, value)
        End Set
    End Property

    Public Property ClickedStartColor As Color
        Get
            Return mClickedStartColor
        End Get
        Set(value As Color)
            Change(mClickedStartColor, value)
        End Set
    End Property

    Public Property ClickedEndColor As Color
        Get
            Return mClickedEndColor
        End Get
        Set(value As Color)
            Change(mClickedEndColor, value)
        End Set
    End Property

    Public Property ClickedBorderColor As Color
        Get
            Return mClickedBorderColor
        End Get
        Set(value As Color)
            Change(mClickedBorderColor, value)
        End Set
    End Property

    Public Property ClickedForeColor As Color
        Get
            Return mClickedForeColor
        End Get
        Set(value As Color)
            Change(mClickedForeColor, value)
        End Set
    End Property

    Public Property CornerRadius As Integer
        Get
            Return mCornerRadius
        End Get
        Set(value As Integer)
            Change(mCornerRadius, value)
        End Set
    End Property

    Public Property TextPadding As Integer
        Get
            Return mTextPadding
        End Get
        Set(value As Integer)
            Change(mTextPadding, value)
        End Set
    End Property

    Public Property GradientButton As Boolean
        Get
            Return mGradientButton
        End Get
        Set(value As Boolean)
            Change(mGradientButton, value)
        End Set
    End Property

    Public Property HideNormalBg As Boolean
        Get
            Return mHideNormalBg
        End Get
        Set(value As Boolean)
            Change(mHideNormalBg, value)
        End Set
    End Property

    Public Property HideClickedBg As Boolean
        Get
            Return mHideClickedBg
        End Get
        Set(value As Boolean)
            Change(mHideClickedBg, value)
        End Set
    End Property

    Public Property Transparent As Boolean
        Get
            Return mTransparent
        End Get
        Set(value As Boolean)
            Change(mTransparent, value)
        End Set
    End Property

    Public Property TextHorizontalAlignment As HorizontalAlignment
        Get
            Return mTextHorizontalAlignment
        End Get
        Set(value As HorizontalAlignment)
            Change(mTextHorizontalAlignment, value)
        End Set
    End Property

    Public Property TextVerticalAlignment As VerticalAlignment
        Get
            Return mTextVerticalAlignment
        End Get
        Set(value As VerticalAlignment)
            Change(mTextVerticalAlignment, value)
        End Set
    End Property

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        pressed = True
        Invalidate()
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        pressed = False
        Invalidate()
        MyBase.OnMouseUp(e)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        g.Clear(If(mTransparent AndAlso Parent IsNot Nothing, Parent.BackColor, BackColor))
        g.SmoothingMode = SmoothingMode.AntiAlias
        Dim startColor As Color = If(pressed, mClickedStartColor, mNormalStartColor)
        Dim endColor As Color = If(mGradientButton, If(pressed, mClickedEndColor, mNormalEndColor), startColor)
        Dim bounds As New Rectangle(0, 0, Width - 1, Height - 1)
        Using outline As GraphicsPath = RoundedRectangle(bounds, mCornerRadius)
            If Not If(pressed, mHideClickedBg, mHideNormalBg) Then
                Using fill As New LinearGradientBrush(New Rectangle(0, 0, Width, Height), startColor, endColor, LinearGradientMode.Vertical)
                    g.FillPath(fill, outline)
                End Using
            End If
            Using border As New Pen(If(pressed, mClickedBorderColor, mNormalBorderColor))
                g.DrawPath(border, outline)
            End Using
        End Using
        ' TextPadding keeps the text off the edge that it is aligned to; centred text uses the
        ' whole width or height, so a short symbol on a small button is not clipped.
        Dim flags As TextFormatFlags = TextFormatFlags.NoPadding Or TextFormatFlags.WordBreak
        Dim textBounds As Rectangle = ClientRectangle
        Select Case mTextHorizontalAlignment
            Case HorizontalAlignment.Left
                textBounds.X += mTextPadding
                textBounds.Width -= mTextPadding
            Case HorizontalAlignment.Center
                flags = flags Or TextFormatFlags.HorizontalCenter
            Case HorizontalAlignment.Right
                flags = flags Or TextFormatFlags.Right
                textBounds.Width -= mTextPadding
        End Select
        If mTextVerticalAlignment = VerticalAlignment.Bottom Then
            flags = flags Or TextFormatFlags.Bottom
            textBounds.Height -= mTextPadding
        Else
            flags = flags Or TextFormatFlags.VerticalCenter
        End If
        TextRenderer.DrawText(g, Text, Font, textBounds, If(pressed, mClickedForeColor, mNormalForeColor), flags)
    End Sub

    Private Shared Function RoundedRectangle(bounds As Rectangle, radius As Integer) As GraphicsPath
        Dim path As New GraphicsPath()
        Dim diameter As Integer = Math.Min(2 * radius, Math.Min(bounds.Width, bounds.Height))
        If diameter <= 0 Then
            path.AddRectangle(bounds)
            Return path
        End If
        path.AddArc(bounds.Left, bounds.Top, diameter, diameter, 180, 90)
        path.AddArc(bounds.Right - diameter, bounds.Top, diameter, diameter, 270, 90)
        path.AddArc(bounds.Right - diameter, bounds.Bottom - diameter, diameter, diameter, 0, 90)
        path.AddArc(bounds.Left, bounds.Bottom - diameter, diameter, diameter, 90, 90)
        path.CloseFigure()
        Return path
    End Function
End Class
