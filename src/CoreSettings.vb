Public Class CoreSettings
End Class
