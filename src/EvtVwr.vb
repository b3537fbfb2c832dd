Public Class EvtVwr
End Class
