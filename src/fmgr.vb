Public Class fmgr
    Inherits fmgrv2
End Class
