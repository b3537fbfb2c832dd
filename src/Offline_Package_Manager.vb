Public Class Offline_Package_Manager
End Class
