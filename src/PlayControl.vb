Public Class PlayControl

End Class
