Public Class BreackScreen

End Class
