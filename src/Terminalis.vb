Public Class Terminalis
End Class
