''' <summary>A check box whose mark is a round LED: lit when checked, dark when not.</summary>
Public Class CoolLedCheckBox
    Inherits CheckBox

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim led As New Rectangle(2, (Height - 13) \ 2, 13, 13)
        e.Graphics.FillEllipse(If(Checked, Brushes.Lime, Brushes.DarkGreen), led)
        e.Graphics.DrawEllipse(Pens.Black, led)
        TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(18, 0, Width - 18, Height), ForeColor, TextFormatFlags.VerticalCenter)
    End Sub

End Class
