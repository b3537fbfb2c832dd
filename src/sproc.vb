Public Class sproc
End Class
