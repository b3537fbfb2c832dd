Public Class DevAppHost
End Class
