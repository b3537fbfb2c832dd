Public Class rpg
End Class
