' Part of the stand-in for the dragonGB and dragonGL custom controls (no registry serves them):
' paints a vertical two-color gradient under aligned text, as both controls show.
Friend Module GradientPainter

    Friend Sub PaintGradient(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal color1 As Color, ByVal color2 As Color,
                             ByVal text As String, ByVal font As Font, ByVal textColor As Color, ByVal textAlignment As ContentAlignment)
        If bounds.Width <= 0 OrElse bounds.Height <= 0 Then Return
        Using brush As New LinearGradientBrush(bounds, color1, color2, LinearGradientMode.Vertical)
            g.FillRectangle(brush, bounds)
        End Using
        Dim value As Integer = CInt(textAlignment)
        Using format As New StringFormat, brush As New SolidBrush(textColor)
            ' ContentAlignment keeps a nibble per row (top, middle, bottom) with Left, Center and
            ' Right as its bits 1, 2 and 4.
            format.Alignment = If((value And &H444) <> 0, StringAlignment.Far, If((value And &H222) <> 0, StringAlignment.Center, StringAlignment.Near))
            format.LineAlignment = If(value >= &H100, StringAlignment.Far, If(value >= &H10, StringAlignment.Center, StringAlignment.Near))
            g.DrawString(text, If(font, Control.DefaultFont), brush, bounds, format)
        End Using
    End Sub

End Module
