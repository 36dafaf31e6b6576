Public Class CoolRadioButton
    Inherits RadioButton
End Class
