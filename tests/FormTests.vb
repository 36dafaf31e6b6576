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

    ' Job 2: the window and the title bar read the caption with a plain version.
    <Fact> Public Sub CaptionShowsThePlainVersion()
        Assert.Matches("^Nebula Library Demo \d+\.\d+\.\d+$", form.Text)
        Assert.Equal(form.Text, form.lblTitlebar.Text)
    End Sub

    ' Job 3: one picture behind all five pages; without the file none, and Load does not fail.
    <Fact> Public Sub BackgroundIsSharedOrAbsent()
        Dim pictures = Function(f As NebulaDemo.frmMain) {f.tbpLabel, f.tbpLedCheckBox, f.tbpProgressBar, f.tbpRadioButton, f.tbpTextBox}.Select(Function(p) p.BackgroundImage).Distinct().Single()
        Assert.NotNull(pictures(form))
        Dim path = IO.Path.Combine(Application.StartupPath, "Background.jpg")
        IO.File.Move(path, path & ".away")
        Try
            Using bare As New NebulaDemo.frmMain
                bare.Show()
                Assert.Null(pictures(bare))
            End Using
        Finally
            IO.File.Move(path & ".away", path)
        End Try
    End Sub

    ' Job 4: a click on lblClose closes the window.
    <Fact> Public Sub CloseLabelClosesTheWindow()
        Raise(form.lblClose, "OnClick", EventArgs.Empty)
        Assert.True(form.IsDisposed)
    End Sub

    ' Job 5: each button shows the thank-you box; a timer reads it and closes it.
    <Fact> Public Sub ButtonsShowTheThankYouBox()
        For Each button In {form.lblButton1, form.lblButton2, form.lblButton3}
            Dim seen As String = Nothing
            Using timer As New Timer With {.Interval = 100, .Enabled = True}
                AddHandler timer.Tick, Sub()
                    timer.Stop()
                    Dim box = Application.OpenForms(Application.OpenForms.Count - 1)
                    seen = box.Text & "|" & box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                    box.Close()
                End Sub
                Raise(button, "OnClick", EventArgs.Empty)
            End Using
            Assert.Equal("Nebula Library Demo|Thank you for clicking me." & vbNewLine & "You made a simple button very happy.", seen)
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
