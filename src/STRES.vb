Public Class STRES
    Public RS As Boolean
End Class
