''' <summary>A gradient label; with MoveForm set, a drag with the left button moves its form.</summary>
Public Class CoolLabel
    Inherits Label

    Public Property MoveForm As Boolean

    ' Where the left button went down, in the label's own coordinates.
    Private grip As Point

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        Gradient.Fill(e.Graphics, ClientRectangle, BackColor)
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        grip = e.Location
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
        If MoveForm AndAlso e.Button = MouseButtons.Left Then
            FindForm().Location += New Size(e.X - grip.X, e.Y - grip.Y)
        End If
        MyBase.OnMouseMove(e)
    End Sub

End Class
