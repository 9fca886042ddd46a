Public Class TimerLogoset

End Class
