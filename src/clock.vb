Public Class clock

End Class
