''' <summary>Fills an area with a vertical gradient from a light shade of a colour to the colour.</summary>
Friend Module Gradient

    Sub Fill(ByVal g As Graphics, ByVal area As Rectangle, ByVal color As Color)
        If area.Width < 1 OrElse area.Height < 1 Then Exit Sub
        Using brush As New Drawing2D.LinearGradientBrush(area, ControlPaint.LightLight(color), color, Drawing2D.LinearGradientMode.Vertical)
            g.FillRectangle(brush, area)
        End Using
    End Sub

End Module
