''' <summary>A radio button drawn over a vertical gradient derived from its BackColor.</summary>
Public Class CoolRadioButton
    Inherits RadioButton

    ' Under Mono a RadioButton repaints its plain BackColor after OnPaintBackground, so the
    ' gradient is painted here.
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Gradient.Fill(e.Graphics, ClientRectangle, BackColor)
        ControlPaint.DrawRadioButton(e.Graphics, 2, (Height - 13) \ 2, 13, 13, If(Checked, ButtonState.Checked, ButtonState.Normal))
        TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(18, 0, Width - 18, Height), ForeColor, TextFormatFlags.VerticalCenter)
    End Sub

End Class
