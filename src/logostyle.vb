''' <summary>
''' Sends the user on to one of two logo setup forms and then closes itself: ChanelLogoset with its
''' media player started, or ChannelLogosetimage.
''' </summary>
Public Class logostyle

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ChanelLogoset.Show()
        ChanelLogoset.AxWindowsMediaPlayer1.Ctlcontrols.play()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ChannelLogosetimage.Show()
        Me.Close()
    End Sub
End Class
