Public Class fmgrAppL
    Inherits fmgrv2
End Class
