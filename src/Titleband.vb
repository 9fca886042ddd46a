Public Class Titleband

End Class
