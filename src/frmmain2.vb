''' <summary>
''' Settings menu 1: opens the schedule, channel logo and emergency crawler settings, whose Back
''' buttons show this menu again, and leads on to frmmain3 or back to the main menu.
''' </summary>
Public Class frmmain2

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        filmsettings1.Show()
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Songsettingsdate.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' logostyle leads on to ChanelLogoset (video) or ChannelLogosetimage (image), which come back
    ''' here.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        logostyle.Show()
        Me.Hide()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Crawlsettings4.Show()
        Me.Hide()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        frmmain3.Show()
        Me.Hide()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        main.Show()
        Me.Hide()
    End Sub
End Class
