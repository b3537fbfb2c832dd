Public Class powerz
End Class
