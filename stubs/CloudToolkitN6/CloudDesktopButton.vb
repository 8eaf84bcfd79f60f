' Stand-in for CloudToolkitN6.CloudDesktopButton, a button control from a closed library that no
' registry serves. It has only the properties that FrmSaveBank and FrmSaveCheck set, paints a
' rounded tile with its Icon above its ControlText, and raises Click like any control.
' AnimationSpeed is kept but not used: the tile changes colour at once on mouse down.
Namespace Global.CloudToolkitN6

    Public Class CloudDesktopButton
        Inherits System.Windows.Forms.Control

        Private _icon As System.Drawing.Image
        Private _controlText As String = ""
        Private _fillColor As System.Drawing.Color = System.Drawing.Color.White
        Private _borderColor As System.Drawing.Color = System.Drawing.Color.Gray
        Private _borderWidth As Integer = 1
        Private _borderOpacity As Integer = 255
        Private _backgroundOpacity As Integer = 100
        Private _backgroundOpacityMouseDown As Integer = 250
        Private _cornerRadius As Integer = 10
        Private _drawBlackTextBackground As Boolean
        Private _pressed As Boolean

        Public Sub New()
            SetStyle(System.Windows.Forms.ControlStyles.SupportsTransparentBackColor Or System.Windows.Forms.ControlStyles.UserPaint Or
                     System.Windows.Forms.ControlStyles.AllPaintingInWmPaint Or System.Windows.Forms.ControlStyles.OptimizedDoubleBuffer Or
                     System.Windows.Forms.ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property AnimationSpeed As Integer = 5

        Public Property Icon As System.Drawing.Image
            Get
                Return _icon
            End Get
            Set(value As System.Drawing.Image)
                _icon = value
                Invalidate()
            End Set
        End Property

        Public Property ControlText As String
            Get
                Return _controlText
            End Get
            Set(value As String)
                _controlText = value
                Invalidate()
            End Set
        End Property

        Public Property FillColor As System.Drawing.Color
            Get
                Return _fillColor
            End Get
            Set(value As System.Drawing.Color)
                _fillColor = value
                Invalidate()
            End Set
        End Property

        Public Property BorderColor As System.Drawing.Color
            Get
                Return _borderColor
            End Get
            Set(value As System.Drawing.Color)
                _borderColor = value
                Invalidate()
            End Set
        End Property

        Public Property BorderWidth As Integer
            Get
                Return _borderWidth
            End Get
            Set(value As Integer)
                _borderWidth = value
                Invalidate()
            End Set
        End Property

        Public Property BorderOpacity As Integer
            Get
                Return _borderOpacity
            End Get
            Set(value As Integer)
                _borderOpacity = value
                Invalidate()
            End Set
        End Property

        Public Property BackgroundOpacity As Integer
            Get
                Return _backgroundOpacity
            End Get
            Set(value As Integer)
                _backgroundOpacity = value
                Invalidate()
            End Set
        End Property

        Public Property BackgroundOpacity_MouseDown As Integer
            Get
                Return _backgroundOpacityMouseDown
            End Get
            Set(value As Integer)
                _backgroundOpacityMouseDown = value
                Invalidate()
            End Set
        End Property

        Public Property CornerRadius As Integer
            Get
                Return _cornerRadius
            End Get
            Set(value As Integer)
                _cornerRadius = value
                Invalidate()
            End Set
        End Property

        Public Property DrawBlackTextBackground As Boolean
            Get
                Return _drawBlackTextBackground
            End Get
            Set(value As Boolean)
                _drawBlackTextBackground = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnMouseDown(e As System.Windows.Forms.MouseEventArgs)
            _pressed = True
            Invalidate()
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As System.Windows.Forms.MouseEventArgs)
            _pressed = False
            Invalidate()
            MyBase.OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            ' Click can come before MouseUp and open a dialog: the tile is drawn released first.
            _pressed = False
            Refresh()
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnPaint(e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As System.Drawing.Graphics = e.Graphics
            g.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
            Dim half As Integer = Math.Max(_borderWidth, 1) \ 2
            Dim rect As New System.Drawing.Rectangle(half, half, Width - 1 - 2 * half, Height - 1 - 2 * half)
            If rect.Width <= 0 OrElse rect.Height <= 0 Then Exit Sub
            Using path As System.Drawing.Drawing2D.GraphicsPath = RoundedRectangle(rect, _cornerRadius)
                Dim alpha As Integer = If(_pressed, _backgroundOpacityMouseDown, _backgroundOpacity)
                Using fill As New System.Drawing.SolidBrush(System.Drawing.Color.FromArgb(Clamp(alpha), _fillColor))
                    g.FillPath(fill, path)
                End Using
                If _borderWidth > 0 Then
                    Using pen As New System.Drawing.Pen(System.Drawing.Color.FromArgb(Clamp(_borderOpacity), _borderColor), _borderWidth)
                        g.DrawPath(pen, path)
                    End Using
                End If
            End Using

            Dim textHeight As Integer = TextRenderer.MeasureText(g, _controlText, Font).Height
            Dim textRect As New System.Drawing.Rectangle(0, Height - textHeight - 8, Width, textHeight + 2)
            If _icon IsNot Nothing Then
                Dim side As Integer = Math.Min(Math.Min(Width - 16, textRect.Top - 8), Math.Max(_icon.Width, _icon.Height))
                If side > 0 Then
                    g.DrawImage(_icon, New System.Drawing.Rectangle((Width - side) \ 2, (textRect.Top - side) \ 2 + 2, side, side))
                End If
            End If
            If _drawBlackTextBackground AndAlso _controlText <> "" Then
                Using shade As New System.Drawing.SolidBrush(System.Drawing.Color.FromArgb(40, System.Drawing.Color.Black))
                    g.FillRectangle(shade, New System.Drawing.Rectangle(_cornerRadius \ 2, textRect.Top, Width - _cornerRadius, textRect.Height))
                End Using
            End If
            TextRenderer.DrawText(g, _controlText, Font, textRect, ForeColor,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
        End Sub

        Private Shared Function Clamp(ByVal value As Integer) As Integer
            Return Math.Max(0, Math.Min(255, value))
        End Function

        Private Shared Function RoundedRectangle(ByVal rect As System.Drawing.Rectangle, ByVal radius As Integer) As System.Drawing.Drawing2D.GraphicsPath
            Dim path As New System.Drawing.Drawing2D.GraphicsPath()
            Dim d As Integer = Math.Min(radius * 2, Math.Min(rect.Width, rect.Height))
            If d <= 0 Then
                path.AddRectangle(rect)
                Return path
            End If
            path.AddArc(rect.X, rect.Y, d, d, 180, 90)
            path.AddArc(rect.Right - d, rect.Y, d, d, 270, 90)
            path.AddArc(rect.Right - d, rect.Bottom - d, d, d, 0, 90)
            path.AddArc(rect.X, rect.Bottom - d, d, d, 90, 90)
            path.CloseFigure()
            Return path
        End Function

    End Class

End Namespace
