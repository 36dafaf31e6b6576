Public Class CoolProgressBar
    Inherits ProgressBar
End Class
