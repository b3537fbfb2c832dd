Public Class tasklistz
End Class
