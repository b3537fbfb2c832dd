Public Class NetAdapters
End Class
