Public Class ChannelLogosetimage

End Class
