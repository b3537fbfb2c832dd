Public Class taskzlistv3
    Inherits tasklistz
End Class
