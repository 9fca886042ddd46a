Public Class FilmDate1

End Class
