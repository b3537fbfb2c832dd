Public Class SettingsStarter
End Class
