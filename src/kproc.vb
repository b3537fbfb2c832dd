Public Class kproc
End Class
