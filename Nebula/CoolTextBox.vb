Public Class CoolTextBox
    Inherits TextBox
End Class
