' Stand-in for CloudToolkitN6.CloudDesktopButton, a button control from a closed library that no
' registry serves. It has only the properties that FrmSaveBank and FrmSaveCheck set; it paints its
' FillColor with its Icon above its ControlText, and raises Click like any control. The look
' properties (opacities, border, corners, animation) are kept but not drawn.
Namespace Global.CloudToolkitN6

    Public Class CloudDesktopButton
        Inherits System.Windows.Forms.Control

        Public Sub New()
            SetStyle(System.Windows.Forms.ControlStyles.SupportsTransparentBackColor Or System.Windows.Forms.ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property AnimationSpeed As Integer
        Public Property BackgroundOpacity As Integer
        Public Property BackgroundOpacity_MouseDown As Integer
        Public Property BorderColor As System.Drawing.Color
        Public Property BorderOpacity As Integer
        Public Property BorderWidth As Integer
        Public Property CornerRadius As Integer
        Public Property DrawBlackTextBackground As Boolean
        Public Property FillColor As System.Drawing.Color = System.Drawing.Color.White
        Public Property Icon As System.Drawing.Image
        Public Property ControlText As String = ""

        Protected Overrides Sub OnPaint(e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            Using fill As New System.Drawing.SolidBrush(FillColor)
                e.Graphics.FillRectangle(fill, ClientRectangle)
            End Using
            Dim textHeight As Integer = TextRenderer.MeasureText(ControlText, Font).Height
            If Icon IsNot Nothing Then
                e.Graphics.DrawImage(Icon, (Width - Icon.Width) \ 2, (Height - textHeight - Icon.Height) \ 2)
            End If
            TextRenderer.DrawText(e.Graphics, ControlText, Font, New System.Drawing.Rectangle(0, Height - textHeight - 4, Width, textHeight), ForeColor,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.SingleLine)
        End Sub

    End Class

End Namespace
