Public Class ActivateProcess
End Class
