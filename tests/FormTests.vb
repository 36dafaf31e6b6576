' Each test runs on a frmMain as Main creates it, shown, so that Load has run.
Public Class FormTests
    Implements IDisposable

    Private ReadOnly form As New NebulaDemo.frmMain

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ' Calls a control's protected event method, as the window system would.
    Private Shared Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {e})
    End Sub

    Private Shared Function Drawn(ByVal target As Control) As Bitmap
        Drawn = New Bitmap(target.Width, target.Height)
        target.DrawToBitmap(Drawn, target.ClientRectangle)
    End Function

    ' Job 1: every declared control exists and sits inside its container.
    <Fact> Public Sub StartCreatesAndPlacesEveryControl()
        Dim declared = GetType(NebulaDemo.frmMain).GetProperties(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly)
        Dim controls = declared.Select(Function(p) CType(p.GetValue(form), Control)).ToList()
        Assert.Equal(109, controls.Count)
        For Each c In controls
            Assert.True(c.Parent.ClientRectangle.Contains(c.Bounds), c.Text)
        Next
    End Sub

    ' Job 6: dragging moves the window only from a label with MoveForm set.
    <Fact> Public Sub DragMovesTheWindowOnlyFromMoveFormLabels()
        Dim start = form.Location
        For Each label In {form.lblNebula1, form.lblMoveForm}
            Raise(label, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            Raise(label, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 35, 25, 0))
        Next
        Assert.Equal(start + New Size(30, 20), form.Location)
    End Sub

    ' Jobs 7 and 9: the label's gradient runs top to bottom; the bar fills Value's share only.
    <Fact> Public Sub GradientsAndProgressShare()
        Dim label = Drawn(form.lblNebula1)
        Assert.NotEqual(label.GetPixel(140, 0), label.GetPixel(140, 23))
        form.prgNebula01.Value = 50
        Dim bar = Drawn(form.prgNebula01)
        Assert.NotEqual(bar.GetPixel(36, 2), bar.GetPixel(36, 21))
        Assert.Equal(form.prgNebula01.BackColor.ToArgb(), bar.GetPixel(108, 12).ToArgb())
    End Sub

    ' Job 8: a click toggles the LED, and the LED's centre changes with it.
    <Fact> Public Sub LedTogglesAndLightsUp()
        Dim lit = Drawn(form.chkLed1).GetPixel(8, 11)
        Raise(form.chkLed1, "OnClick", EventArgs.Empty)
        Assert.False(form.chkLed1.Checked)
        Assert.NotEqual(lit, Drawn(form.chkLed1).GetPixel(8, 11))
    End Sub

    ' Job 10: checking a radio clears the others of its group box only.
    <Fact> Public Sub RadioClearsOnlyItsOwnGroup()
        form.radNebula02.Checked = True
        Assert.False(form.radNebula01.Checked)
        Assert.True(form.radNebula07.Checked)
    End Sub

End Class
