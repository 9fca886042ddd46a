Public Class Scoreboard

End Class
