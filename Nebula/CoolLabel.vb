Public Class CoolLabel
    Inherits Label
End Class
