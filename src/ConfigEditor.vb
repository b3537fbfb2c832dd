Public Class ConfigEditor
End Class
