Public Class schedulescreen

End Class
