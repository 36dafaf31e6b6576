''' <summary>
''' The gradient that CoolLabel, CoolRadioButton and CoolProgressBar paint: vertical, from a
''' lighter shade of the colour at the top to the colour itself at the bottom.
''' </summary>
Friend Module Gradient

    Sub Fill(ByVal g As Graphics, ByVal area As Rectangle, ByVal color As Color)
        If area.Width < 1 OrElse area.Height < 1 Then Exit Sub
        Using brush As New Drawing2D.LinearGradientBrush(area, ControlPaint.LightLight(color), color, Drawing2D.LinearGradientMode.Vertical)
            g.FillRectangle(brush, area)
        End Using
    End Sub

End Module
