''' <summary>
''' A progress bar that paints itself: a gradient bar over the share of its width that Value
''' holds between Minimum and Maximum, the rest empty, with a thin border.
''' </summary>
Public Class CoolProgressBar
    Inherits ProgressBar

    Public Sub New()
        SetStyle(ControlStyles.UserPaint, True)
    End Sub

    ' Under Mono the theme draws the bar before OnPaint, so this paints over all of it.
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        e.Graphics.Clear(BackColor)
        Dim share As Double = (Value - Minimum) / Math.Max(1, Maximum - Minimum)
        Gradient.Fill(e.Graphics, New Rectangle(0, 0, CInt(Width * share), Height), ForeColor)
        ControlPaint.DrawBorder(e.Graphics, ClientRectangle, Color.Gray, ButtonBorderStyle.Solid)
    End Sub

End Class
