Public Class fmgrAppL
    Inherits fmgrv2

    Public Sub New()
        ' The apps folder that Form1 Load creates, in full, as programs are started by their full path.
        startFolder = IO.Path.GetFullPath("c:\cgui\aps")
    End Sub
End Class
