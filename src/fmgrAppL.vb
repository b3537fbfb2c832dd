Public Class fmgrAppL
    Inherits fmgrv2

    Public Sub New()
        ' The apps folder that Form1 Load creates, in full, so that its apps start from any folder.
        startFolder = IO.Path.GetFullPath("c:\cgui\aps")
    End Sub
End Class
