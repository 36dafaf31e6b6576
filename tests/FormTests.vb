Public Class FormTests

    ' Job 1: Main's window shows every declared control, each on a container and inside its bounds.
    <Fact> Public Sub StartCreatesAndPlacesEveryControl()
        Using form As New NebulaDemo.frmMain
            form.Show()
            Dim declared = GetType(NebulaDemo.frmMain).GetProperties(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly)
            Dim controls = declared.Select(Function(p) CType(p.GetValue(form), Control)).ToList()
            Assert.Equal(109, controls.Count)
            For Each c In controls
                Assert.True(c.Parent.ClientRectangle.Contains(c.Bounds), c.Text)
            Next
        End Using
    End Sub

End Class
