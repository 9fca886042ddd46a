Public Class PlayControlTests
    Inherits Harness

    Private Shared Function Panel() As PlayControl
        Dim p As PlayControl = Forms.PlayControl
        p.Show()
        Return p
    End Function

    <Fact>
    Public Sub PlaySongsStartsSongscreenWhichGoesOnAir()
        Dim p As PlayControl = Panel()
        Raise(p.Button1)
        Assert.True(Forms.Songscreen.Visible)
        Assert.True(Forms.Songscreen.Timer1.Enabled)
        Tick(Forms.Songscreen.Timer1)
        Assert.Equal("Songscreen", p.Label1.Text)
        Assert.False(p.Button1.Enabled)
        Assert.True(p.GroupBox1.Enabled)
    End Sub

    <Fact>
    Public Sub PlayFilmSlotHandsTheSlotToSchedulescreen()
        Dim p As PlayControl = Panel()
        p.ComboBox1.SelectedIndex = 1
        Raise(p.Button4)
        Assert.True(Forms.schedulescreen.Visible)
        Assert.Equal("2", Forms.schedulescreen.Label50.Text)
        Assert.True(Forms.schedulescreen.Timer4.Enabled)
    End Sub

    <Fact>
    Public Sub MainsAutoStartLocksTheStartButtonsAndUnlocksTheGroups()
        Dim menu As main = Forms.main
        menu.Timer2.Enabled = False
        menu.Show()
        For k As Integer = 0 To 30
            Tick(menu.Timer3)
        Next
        Dim p As PlayControl = Forms.PlayControl
        Assert.True(p.Visible)
        Assert.False(menu.Visible)
        Assert.True(Forms.Songscreen.Visible)
        Assert.False(p.Button1.Enabled)
        Assert.False(p.Button4.Enabled)
        Assert.False(p.Button5.Enabled)
        Assert.True(p.GroupBox1.Enabled)
        Assert.True(p.GroupBox2.Enabled)
        Assert.True(p.Label3.Visible)
    End Sub

    <Fact>
    Public Sub AnOverlaySwitchSetsItsLabelAndShowsItThenClearsAndClosesIt()
        Dim p As PlayControl = Panel()
        Raise(p.CheckBox6)
        Dim overlay As spotad1 = Forms.spotad1
        Assert.Equal("spotad1", p.Label9.Text)
        Assert.True(overlay.Visible)
        Raise(p.CheckBox6)
        Assert.Equal("", p.Label9.Text)
        Assert.True(overlay.IsDisposed)
    End Sub

    ' L-shape mode closes the other overlays but keeps their labels, so crawl3 hands back to them.
    <Fact>
    Public Sub TheLShapeBannerClosesTheOtherOverlaysAndKeepsTheirLabels()
        Dim p As PlayControl = Panel()
        Raise(p.CheckBox6)
        Dim overlay As spotad1 = Forms.spotad1
        Raise(p.CheckBox4)
        Assert.Equal("crawl3", p.Label7.Text)
        Assert.True(Forms.crawl3.Visible)
        Assert.True(Forms.crawl3.Timer12.Enabled)
        Assert.True(overlay.IsDisposed)
        Assert.Equal("spotad1", p.Label9.Text)
    End Sub

    <Fact>
    Public Sub ChannelLogoSwitchShowsAndClosesChLogo()
        Dim p As PlayControl = Panel()
        Raise(p.CheckBox3)
        Dim logo As ChLogo = Forms.ChLogo
        Assert.True(logo.Visible)
        Raise(p.CheckBox3)
        Assert.True(logo.IsDisposed)
    End Sub

    ' The shipped clock type is "2", the digital clock.
    <Fact>
    Public Sub ClockSwitchShowsTheSavedClockType()
        Dim p As PlayControl = Panel()
        Raise(p.CheckBox10)
        Dim shown As clockDigital = Forms.clockDigital
        Assert.Equal("clockDigital", p.Label8.Text)
        Assert.True(shown.Visible)
        Raise(p.CheckBox10)
        Assert.Equal("", p.Label8.Text)
        Assert.True(shown.IsDisposed)
    End Sub

    ' Opens an on-air settings form, checks its on-air buttons are shown and leaves it by its Exit.
    Private Shared Sub OpensOnAir(ByVal p As PlayControl, ByVal opener As Button, ByVal target As Func(Of Form), ByVal exitButton As String, ByVal ParamArray onAir As String())
        Raise(opener)
        Dim f As Form = target()
        Assert.True(f.Visible, f.Name & " opens")
        Assert.False(p.Visible, f.Name & " hides PlayControl")
        For Each name As String In onAir
            Assert.True(f.Controls.Find(name, True)(0).Visible, f.Name & "." & name)
        Next
        Raise(f.Controls.Find(exitButton, True)(0))
        Assert.False(f.Visible, f.Name & " is left")
        Assert.True(p.Visible, f.Name & " returns to PlayControl")
    End Sub

    <Fact>
    Public Sub OnAirSettingsFormsOpenWithTheirOnAirButtonsAndExitBackHere()
        Dim p As PlayControl = Panel()
        OpensOnAir(p, p.Button2, Function() Forms.ChanelLogoset, "Button5", "Button4", "Button5")
        OpensOnAir(p, p.Button10, Function() Forms.ScoreboardSet, "Button5", "Button4", "Button5")
        OpensOnAir(p, p.Button11, Function() Forms.emerVideoSettings, "Button22", "Button21", "Button22", "Button23")
        Raise(p.Button3)
        Assert.True(Forms.ClockSettings.Visible)
        Raise(Forms.ClockSettings.Button2)
        Assert.False(Forms.ClockSettings.Visible)
        Assert.True(p.Visible)
    End Sub

    <Fact>
    Public Sub CrawlerSettingsOpenOnAirWithTheirOnAirButtonsAndExitBackHere()
        Dim p As PlayControl = Panel()
        OpensOnAir(p, p.Button6, Function() Forms.Crawlsettings1, "Button24", "Button23", "Button24")
        OpensOnAir(p, p.Button7, Function() Forms.Crawlsettings2, "Button24", "Button23", "Button24")
        OpensOnAir(p, p.Button8, Function() Forms.Crawlsettings3, "Button22", "Button22", "Button23", "Button24")
        OpensOnAir(p, p.Button9, Function() Forms.Crawlsettings4, "Button23", "Button22", "Button23", "Button24")
    End Sub
End Class
