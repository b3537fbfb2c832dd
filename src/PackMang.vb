Public Class PackMang
End Class
