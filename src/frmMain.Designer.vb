Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Die Form überschreibt den Löschvorgang der Basisklasse, um Komponenten zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents radNebula04 As Nebula.CoolRadioButton
    Friend WithEvents radNebula05 As Nebula.CoolRadioButton
    Friend WithEvents radNebula06 As Nebula.CoolRadioButton
    Friend WithEvents grpGradients1 As System.Windows.Forms.GroupBox
    Friend WithEvents grpGradients2 As System.Windows.Forms.GroupBox
    Friend WithEvents radNebula07 As Nebula.CoolRadioButton
    Friend WithEvents radNebula08 As Nebula.CoolRadioButton
    Friend WithEvents radNebula09 As Nebula.CoolRadioButton
    Friend WithEvents radNebula10 As Nebula.CoolRadioButton
    Friend WithEvents radNebula11 As Nebula.CoolRadioButton
    Friend WithEvents radNebula03 As Nebula.CoolRadioButton
    Friend WithEvents radNebula12 As Nebula.CoolRadioButton
    Friend WithEvents radNebula02 As Nebula.CoolRadioButton
    Friend WithEvents lblTitlebar As Nebula.CoolLabel
    Friend WithEvents lblClose As Nebula.CoolLabel
    Friend WithEvents radNebula01 As Nebula.CoolRadioButton
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tbpLabel As System.Windows.Forms.TabPage
    Friend WithEvents lblMoveForm As Nebula.CoolLabel
    Friend WithEvents lblLink4 As Nebula.CoolLabel
    Friend WithEvents lblLink3 As Nebula.CoolLabel
    Friend WithEvents lblLink2 As Nebula.CoolLabel
    Friend WithEvents lblLink1 As Nebula.CoolLabel
    Friend WithEvents lblNebula21 As Nebula.CoolLabel
    Friend WithEvents lblNebula20 As Nebula.CoolLabel
    Friend WithEvents lblNebula19 As Nebula.CoolLabel
    Friend WithEvents lblNebula18 As Nebula.CoolLabel
    Friend WithEvents tbpRadioButton As System.Windows.Forms.TabPage
    Friend WithEvents lblNebula17 As Nebula.CoolLabel
    Friend WithEvents lblNebula16 As Nebula.CoolLabel
    Friend WithEvents lblNebula15 As Nebula.CoolLabel
    Friend WithEvents chkLed3 As Nebula.CoolLedCheckBox
    Friend WithEvents lblNebula14 As Nebula.CoolLabel
    Friend WithEvents lblNebula8 As Nebula.CoolLabel
    Friend WithEvents lblNebula9 As Nebula.CoolLabel
    Friend WithEvents lblNebula10 As Nebula.CoolLabel
    Friend WithEvents lblNebula43 As Nebula.CoolLabel
    Friend WithEvents lblNebula11 As Nebula.CoolLabel
    Friend WithEvents lblNebula12 As Nebula.CoolLabel
    Friend WithEvents lblNebula13 As Nebula.CoolLabel
    Friend WithEvents txtNebula05 As Nebula.CoolTextBox
    Friend WithEvents lblNebula6 As Nebula.CoolLabel
    Friend WithEvents lblNebula4 As Nebula.CoolLabel
    Friend WithEvents lblNebula2 As Nebula.CoolLabel
    Friend WithEvents lblNebula42 As Nebula.CoolLabel
    Friend WithEvents lblNebula3 As Nebula.CoolLabel
    Friend WithEvents lblNebula1 As Nebula.CoolLabel
    Friend WithEvents lblNebula7 As Nebula.CoolLabel
    Friend WithEvents lblNebula5 As Nebula.CoolLabel
    Friend WithEvents lblNebula40 As Nebula.CoolLabel
    Friend WithEvents tbpLedCheckBox As System.Windows.Forms.TabPage
    Friend WithEvents lblNebula28 As Nebula.CoolLabel
    Friend WithEvents lblNebula25 As Nebula.CoolLabel
    Friend WithEvents txtNebula03 As Nebula.CoolTextBox
    Friend WithEvents lblNebula26 As Nebula.CoolLabel
    Friend WithEvents lblNebula27 As Nebula.CoolLabel
    Friend WithEvents lblNebula23 As Nebula.CoolLabel
    Friend WithEvents lblNebula41 As Nebula.CoolLabel
    Friend WithEvents lblNebula24 As Nebula.CoolLabel
    Friend WithEvents lblNebula22 As Nebula.CoolLabel
    Friend WithEvents tbpProgressBar As System.Windows.Forms.TabPage
    Friend WithEvents lblNebula37 As Nebula.CoolLabel
    Friend WithEvents lblNebula36 As Nebula.CoolLabel
    Friend WithEvents lblNebula39 As Nebula.CoolLabel
    Friend WithEvents lblNebula35 As Nebula.CoolLabel
    Friend WithEvents lblNebula34 As Nebula.CoolLabel
    Friend WithEvents lblNebula33 As Nebula.CoolLabel
    Friend WithEvents lblNebula38 As Nebula.CoolLabel
    Friend WithEvents lblNebula32 As Nebula.CoolLabel
    Friend WithEvents lblNebula31 As Nebula.CoolLabel
    Friend WithEvents lblNebula30 As Nebula.CoolLabel
    Friend WithEvents txtNebula04 As Nebula.CoolTextBox
    Friend WithEvents lblNebula29 As Nebula.CoolLabel
    Friend WithEvents lblMoveInfo As System.Windows.Forms.Label
    Friend WithEvents lblNgc2 As System.Windows.Forms.Label
    Friend WithEvents lblNgc1 As System.Windows.Forms.Label
    Friend WithEvents txtNebula02 As Nebula.CoolTextBox
    Friend WithEvents lblNgc4 As System.Windows.Forms.Label
    Friend WithEvents lblNgc3 As System.Windows.Forms.Label
    Friend WithEvents lblNgc6 As System.Windows.Forms.Label
    Friend WithEvents txtNebula01 As Nebula.CoolTextBox
    Friend WithEvents lblNgc5 As System.Windows.Forms.Label
    Friend WithEvents chkLed7 As Nebula.CoolLedCheckBox
    Friend WithEvents chkLed6 As Nebula.CoolLedCheckBox
    Friend WithEvents lblNgc7 As System.Windows.Forms.Label
    Friend WithEvents chkLed5 As Nebula.CoolLedCheckBox
    Friend WithEvents chkLed4 As Nebula.CoolLedCheckBox
    Friend WithEvents chkLed2 As Nebula.CoolLedCheckBox
    Friend WithEvents chkLed1 As Nebula.CoolLedCheckBox
    Friend WithEvents lblNgc8 As System.Windows.Forms.Label
    Friend WithEvents prgNebula07 As Nebula.CoolProgressBar
    Friend WithEvents prgNebula08 As Nebula.CoolProgressBar
    Friend WithEvents prgNebula09 As Nebula.CoolProgressBar
    Friend WithEvents tbpTextBox As System.Windows.Forms.TabPage
    Friend WithEvents prgNebula10 As Nebula.CoolProgressBar
    Friend WithEvents prgNebula06 As Nebula.CoolProgressBar
    Friend WithEvents prgNebula15 As Nebula.CoolProgressBar
    Friend WithEvents lblButton1 As Nebula.CoolLabel
    Friend WithEvents prgNebula14 As Nebula.CoolProgressBar
    Friend WithEvents prgNebula13 As Nebula.CoolProgressBar
    Friend WithEvents prgNebula12 As Nebula.CoolProgressBar
    Friend WithEvents prgNebula11 As Nebula.CoolProgressBar
    Friend WithEvents lblButton3 As Nebula.CoolLabel
    Friend WithEvents prgNebula05 As Nebula.CoolProgressBar
    Friend WithEvents prgNebula04 As Nebula.CoolProgressBar
    Friend WithEvents prgNebula03 As Nebula.CoolProgressBar
    Friend WithEvents lblButton2 As Nebula.CoolLabel
    Friend WithEvents prgNebula02 As Nebula.CoolProgressBar
    Friend WithEvents prgNebula01 As Nebula.CoolProgressBar

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        lblTitlebar = New Nebula.CoolLabel
        lblClose = New Nebula.CoolLabel
        tabMain = New TabControl
        lblMoveForm = New Nebula.CoolLabel
        lblMoveInfo = New Label
        tbpLabel = New TabPage
        tbpLedCheckBox = New TabPage
        tbpProgressBar = New TabPage
        tbpRadioButton = New TabPage
        tbpTextBox = New TabPage
        lblNebula1 = New Nebula.CoolLabel
        lblNebula2 = New Nebula.CoolLabel
        lblNebula3 = New Nebula.CoolLabel
        lblNebula4 = New Nebula.CoolLabel
        lblNebula5 = New Nebula.CoolLabel
        lblNebula6 = New Nebula.CoolLabel
        lblNebula7 = New Nebula.CoolLabel
        lblNebula8 = New Nebula.CoolLabel
        lblNebula9 = New Nebula.CoolLabel
        lblNebula10 = New Nebula.CoolLabel
        lblNebula11 = New Nebula.CoolLabel
        lblNebula12 = New Nebula.CoolLabel
        lblNebula13 = New Nebula.CoolLabel
        lblNebula14 = New Nebula.CoolLabel
        lblNebula15 = New Nebula.CoolLabel
        lblNebula16 = New Nebula.CoolLabel
        lblNebula17 = New Nebula.CoolLabel
        lblNebula18 = New Nebula.CoolLabel
        lblNebula19 = New Nebula.CoolLabel
        lblNebula20 = New Nebula.CoolLabel
        lblNebula21 = New Nebula.CoolLabel
        lblLink1 = New Nebula.CoolLabel
        lblLink2 = New Nebula.CoolLabel
        lblLink3 = New Nebula.CoolLabel
        lblLink4 = New Nebula.CoolLabel
        lblButton1 = New Nebula.CoolLabel
        lblButton2 = New Nebula.CoolLabel
        lblButton3 = New Nebula.CoolLabel
        chkLed1 = New Nebula.CoolLedCheckBox
        lblNebula22 = New Nebula.CoolLabel
        chkLed2 = New Nebula.CoolLedCheckBox
        lblNebula23 = New Nebula.CoolLabel
        chkLed3 = New Nebula.CoolLedCheckBox
        lblNebula24 = New Nebula.CoolLabel
        chkLed4 = New Nebula.CoolLedCheckBox
        lblNebula25 = New Nebula.CoolLabel
        chkLed5 = New Nebula.CoolLedCheckBox
        lblNebula26 = New Nebula.CoolLabel
        chkLed6 = New Nebula.CoolLedCheckBox
        lblNebula27 = New Nebula.CoolLabel
        chkLed7 = New Nebula.CoolLedCheckBox
        lblNebula28 = New Nebula.CoolLabel
        lblNebula29 = New Nebula.CoolLabel
        prgNebula01 = New Nebula.CoolProgressBar
        lblNebula30 = New Nebula.CoolLabel
        prgNebula02 = New Nebula.CoolProgressBar
        lblNebula31 = New Nebula.CoolLabel
        prgNebula03 = New Nebula.CoolProgressBar
        lblNebula32 = New Nebula.CoolLabel
        prgNebula04 = New Nebula.CoolProgressBar
        lblNebula33 = New Nebula.CoolLabel
        prgNebula05 = New Nebula.CoolProgressBar
        lblNebula34 = New Nebula.CoolLabel
        prgNebula06 = New Nebula.CoolProgressBar
        lblNebula35 = New Nebula.CoolLabel
        prgNebula07 = New Nebula.CoolProgressBar
        lblNebula36 = New Nebula.CoolLabel
        prgNebula08 = New Nebula.CoolProgressBar
        lblNebula37 = New Nebula.CoolLabel
        prgNebula09 = New Nebula.CoolProgressBar
        lblNebula38 = New Nebula.CoolLabel
        prgNebula10 = New Nebula.CoolProgressBar
        lblNebula39 = New Nebula.CoolLabel
        prgNebula11 = New Nebula.CoolProgressBar
        lblNebula40 = New Nebula.CoolLabel
        prgNebula12 = New Nebula.CoolProgressBar
        lblNebula41 = New Nebula.CoolLabel
        prgNebula13 = New Nebula.CoolProgressBar
        lblNebula42 = New Nebula.CoolLabel
        prgNebula14 = New Nebula.CoolProgressBar
        lblNebula43 = New Nebula.CoolLabel
        prgNebula15 = New Nebula.CoolProgressBar
        grpGradients1 = New GroupBox
        grpGradients2 = New GroupBox
        radNebula01 = New Nebula.CoolRadioButton
        radNebula02 = New Nebula.CoolRadioButton
        radNebula03 = New Nebula.CoolRadioButton
        radNebula04 = New Nebula.CoolRadioButton
        radNebula05 = New Nebula.CoolRadioButton
        radNebula06 = New Nebula.CoolRadioButton
        radNebula07 = New Nebula.CoolRadioButton
        radNebula08 = New Nebula.CoolRadioButton
        radNebula09 = New Nebula.CoolRadioButton
        radNebula10 = New Nebula.CoolRadioButton
        radNebula11 = New Nebula.CoolRadioButton
        radNebula12 = New Nebula.CoolRadioButton
        txtNebula01 = New Nebula.CoolTextBox
        txtNebula02 = New Nebula.CoolTextBox
        txtNebula03 = New Nebula.CoolTextBox
        txtNebula04 = New Nebula.CoolTextBox
        txtNebula05 = New Nebula.CoolTextBox
        lblNgc1 = New Label
        lblNgc2 = New Label
        lblNgc3 = New Label
        lblNgc4 = New Label
        lblNgc5 = New Label
        lblNgc6 = New Label
        lblNgc7 = New Label
        lblNgc8 = New Label
        lblTitlebar.SetBounds(0, 0, 616, 24)
        lblClose.SetBounds(616, 0, 24, 24)
        lblClose.Text = "X"
        tabMain.SetBounds(4, 28, 632, 300)
        tabMain.Controls.AddRange(New Control() {tbpLabel, tbpLedCheckBox, tbpProgressBar, tbpRadioButton, tbpTextBox})
        tbpLabel.Text = "CoolLabel"
        tbpLedCheckBox.Text = "CoolLedCheckBox"
        tbpProgressBar.Text = "CoolProgressBar"
        tbpRadioButton.Text = "CoolRadioButton"
        tbpTextBox.Text = "CoolTextBox"
        lblMoveForm.SetBounds(4, 334, 144, 24)
        lblMoveForm.Text = "Move Form"
        lblMoveForm.MoveForm = True
        lblTitlebar.MoveForm = True
        lblMoveInfo.SetBounds(156, 334, 480, 24)
        lblMoveInfo.Text = "<- Drag this label to move the window."
        lblButton1.Text = "Button 1"
        lblButton2.Text = "Button 2"
        lblButton3.Text = "Button 3"
        chkLed1.Checked = True
        chkLed4.Checked = True
        chkLed6.Checked = True
        radNebula01.Checked = True
        radNebula07.Checked = True
        Place(tbpLabel, 4, lblNebula1, lblNebula2, lblNebula3, lblNebula4,
            lblNebula5, lblNebula6, lblNebula7, lblNebula8, lblNebula9,
            lblNebula10, lblNebula11, lblNebula12, lblNebula13, lblNebula14,
            lblNebula15, lblNebula16, lblNebula17, lblNebula18, lblNebula19,
            lblNebula20, lblNebula21, lblLink1, lblLink2, lblLink3, lblLink4,
            lblButton1, lblButton2, lblButton3)
        Place(tbpLedCheckBox, 4, chkLed1, lblNebula22, chkLed2, lblNebula23,
            chkLed3, lblNebula24, chkLed4, lblNebula25, chkLed5, lblNebula26,
            chkLed6, lblNebula27, chkLed7, lblNebula28)
        Place(tbpProgressBar, 4, lblNebula29, prgNebula01, lblNebula30, prgNebula02,
            lblNebula31, prgNebula03, lblNebula32, prgNebula04, lblNebula33,
            prgNebula05, lblNebula34, prgNebula06, lblNebula35, prgNebula07,
            lblNebula36, prgNebula08, lblNebula37, prgNebula09, lblNebula38,
            prgNebula10, lblNebula39, prgNebula11, lblNebula40, prgNebula12,
            lblNebula41, prgNebula13, lblNebula42, prgNebula14, lblNebula43,
            prgNebula15)
        Place(grpGradients1, 1, radNebula01, radNebula02, radNebula03, radNebula04,
            radNebula05, radNebula06)
        Place(grpGradients2, 1, radNebula07, radNebula08, radNebula09, radNebula10,
            radNebula11, radNebula12)
        Place(tbpTextBox, 4, txtNebula01, txtNebula02, txtNebula03, txtNebula04,
            txtNebula05, lblNgc1, lblNgc2, lblNgc3, lblNgc4, lblNgc5, lblNgc6,
            lblNgc7, lblNgc8)
        Place(tbpRadioButton, 2, grpGradients1, grpGradients2)
        grpGradients1.SetBounds(8, 8, 160, 212)
        grpGradients2.SetBounds(176, 8, 160, 212)
        Me.Controls.AddRange(New Control() {lblTitlebar, lblClose, tabMain, lblMoveForm, lblMoveInfo})
        Me.FormBorderStyle = FormBorderStyle.None
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(640, 362)
    End Sub

    ' Adds children in a grid, captions them by kind and place, and gives progress bars values.
    Private Sub Place(ByVal parent As Control, ByVal columns As Integer, ByVal ParamArray children() As Control)
        parent.Controls.AddRange(children)
        For i As Integer = 0 To children.Length - 1
            children(i).SetBounds(8 + (i Mod columns) * 152, 20 + (i \ columns) * 30, 144, 24)
            If children(i).Text = "" Then children(i).Text = children(i).GetType().Name & " " & (i + 1)
            If TypeOf children(i) Is ProgressBar Then CType(children(i), ProgressBar).Value = i * 3
        Next
    End Sub

End Class
