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
    Friend WithEvents chkNebula08 As Nebula.CoolProgressBar
    Friend WithEvents chkNebula09 As Nebula.CoolProgressBar
    Friend WithEvents tbpTextBox As System.Windows.Forms.TabPage
    Friend WithEvents chkNebula10 As Nebula.CoolProgressBar
    Friend WithEvents prgNebula06 As Nebula.CoolProgressBar
    Friend WithEvents chkNebula15 As Nebula.CoolProgressBar
    Friend WithEvents lblButton1 As Nebula.CoolLabel
    Friend WithEvents chkNebula14 As Nebula.CoolProgressBar
    Friend WithEvents chkNebula13 As Nebula.CoolProgressBar
    Friend WithEvents chkNebula12 As Nebula.CoolProgressBar
    Friend WithEvents chkNebula11 As Nebula.CoolProgressBar
    Friend WithEvents lblButton3 As Nebula.CoolLabel
    Friend WithEvents prgNebula05 As Nebula.CoolProgressBar
    Friend WithEvents prgNebula04 As Nebula.CoolProgressBar
    Friend WithEvents prgNebula03 As Nebula.CoolProgressBar
    Friend WithEvents lblButton2 As Nebula.CoolLabel
    Friend WithEvents prgNebula02 As Nebula.CoolProgressBar
    Friend WithEvents prgNebula01 As Nebula.CoolProgressBar

End Class
