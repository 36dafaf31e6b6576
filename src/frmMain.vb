''' <summary>
''' Main window of a demo program: Main starts the Windows Forms message loop with a new instance,
''' and the Load handler gives five tab pages one shared background picture from the program folder,
''' then puts the product version into the window caption and a title-bar label. Clicking the close
''' label closes the form, and the three button labels each show the same information box.
''' </summary>
Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form Designer erforderlich.
        InitializeComponent()

        'Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu

    End Sub

    ''' <summary>
    ''' STAThread puts the thread in a single-threaded apartment, which Windows Forms needs;
    ''' Application.Run returns only once this form is closed.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New frmMain)
    End Sub
#End Region

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Dim img As Image
            ' One Image instance is shared by all five tab pages, and the file stays locked while
            ' it is in use. Path.Combine joins StartupPath and the name with the platform's separator.
            img = Image.FromFile(IO.Path.Combine(Application.StartupPath, "Background.jpg"))
            tbpLabel.BackgroundImage = img
            tbpLedCheckBox.BackgroundImage = img
            tbpProgressBar.BackgroundImage = img
            tbpRadioButton.BackgroundImage = img
            tbpTextBox.BackgroundImage = img
        Catch
            tbpLabel.BackgroundImage = Nothing
            tbpLedCheckBox.BackgroundImage = Nothing
            tbpProgressBar.BackgroundImage = Nothing
            tbpRadioButton.BackgroundImage = Nothing
            tbpTextBox.BackgroundImage = Nothing
        End Try

        Me.Text = "Nebula Library Demo " + Application.ProductVersion
        lblTitlebar.Text = "Nebula Library Demo " + Application.ProductVersion

    End Sub


    Private Sub lblClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblClose.Click
        ' Closing the form passed to Application.Run ends the message loop, so the program exits.
        Me.Close()
    End Sub

    Private Sub lblButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblButton1.Click
        MsgBox("Thank you for clicking me." + vbNewLine + "You made a simple button very happy.", MsgBoxStyle.Information, "Nebula Library Demo")
    End Sub

    Private Sub lblButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblButton2.Click
        MsgBox("Thank you for clicking me." + vbNewLine + "You made a simple button very happy.", MsgBoxStyle.Information, "Nebula Library Demo")
    End Sub

    Private Sub lblButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblButton3.Click
        MsgBox("Thank you for clicking me." + vbNewLine + "You made a simple button very happy.", MsgBoxStyle.Information, "Nebula Library Demo")
    End Sub

End Class
