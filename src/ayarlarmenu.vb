Public Class ayarlarmenu
End Class
