Public Class frmmain3

End Class
