''' <summary>A text box with a flat single border.</summary>
Public Class CoolTextBox
    Inherits TextBox

    Public Sub New()
        BorderStyle = BorderStyle.FixedSingle
    End Sub

End Class
