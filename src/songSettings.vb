Public Class songSettings

End Class
