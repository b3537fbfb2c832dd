Public Class CSv2
    Inherits CoreSettings
End Class
