Partial Public Class crawl2
    Inherits System.Windows.Forms.Form

End Class
