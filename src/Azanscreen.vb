Public Class Azanscreen

End Class
