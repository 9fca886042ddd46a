Public Class AutoStartScrren

End Class
