Public Class rtimer
End Class
