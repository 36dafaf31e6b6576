''' <summary>A progress bar painted as a gradient over Value's share of its width.</summary>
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
