Public Class CoolLedCheckBox
    Inherits CheckBox
End Class
