Public Class DownloadTool
End Class
