' Part of the stand-ins for the dragonGB button and dragonGL label control libraries, which no
' registry serves: the gradient face with aligned text and image that both draw.
Friend Module GradientFace

    ''' <summary>
    ''' ContentAlignment values are powers of two laid out four to a row (TopLeft = 1 ... BottomRight
    ''' = 1024), so the exponent gives the column (Mod 4) and the row (\ 4), each 0 = near,
    ''' 1 = centre, 2 = far: the same numbering as StringAlignment.
    ''' </summary>
    Private Function Exponent(ByVal alignment As ContentAlignment) As Integer
        Return CInt(Math.Log(alignment, 2))
    End Function

    Friend Sub PaintFace(ByVal ctl As Control, ByVal g As Graphics, ByVal color1 As Color, ByVal color2 As Color,
                         ByVal text As String, ByVal font As Font, ByVal textAlignment As ContentAlignment,
                         Optional ByVal image As Image = Nothing, Optional ByVal imageAlignment As ContentAlignment = ContentAlignment.MiddleCenter)
        Dim bounds As Rectangle = ctl.ClientRectangle
        If bounds.Width <= 0 OrElse bounds.Height <= 0 Then Return
        Using brush As New Drawing2D.LinearGradientBrush(bounds, color1, color2, Drawing2D.LinearGradientMode.Vertical)
            g.FillRectangle(brush, bounds)
        End Using
        If image IsNot Nothing Then
            Dim n As Integer = Exponent(imageAlignment)
            g.DrawImage(image, (bounds.Width - image.Width) * (n Mod 4) \ 2, (bounds.Height - image.Height) * (n \ 4) \ 2)
        End If
        Dim t As Integer = Exponent(textAlignment)
        Using fmt As New StringFormat With {.Alignment = t Mod 4, .LineAlignment = t \ 4}, textBrush As New SolidBrush(ctl.ForeColor)
            g.DrawString(text, If(font, ctl.Font), textBrush, bounds, fmt)
        End Using
    End Sub

End Module
