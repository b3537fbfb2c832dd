Public Class OpenWithCGUI
End Class
