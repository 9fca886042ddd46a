Public Class MenuTests
    Inherits Harness

    ' Opens a settings form from its menu and leaves it again by its Back button.
    Private Shared Sub RoundTrip(ByVal menu As Form, ByVal opener As Control, ByVal target As Func(Of Form), ByVal back As Func(Of Control))
        Raise(opener)
        Dim f As Form = target()
        Assert.True(f.Visible, f.Name & " opens")
        Assert.False(menu.Visible, f.Name & " hides the menu")
        Raise(back())
        Assert.False(f.Visible, f.Name & " is left")
        Assert.True(menu.Visible, f.Name & " returns to " & menu.Name)
    End Sub

    ' The start form, shown without its expiry check (Timer2) running.
    Private Shared Function MainMenu() As main
        Dim menu As main = Forms.main
        menu.Timer2.Enabled = False
        menu.Show()
        Return menu
    End Function

    <Fact>
    Public Sub Frmmain2OpensItsSettingsFormsAndEachBackReturnsToIt()
        Dim menu As main = MainMenu()
        Raise(menu.btnsettings2)
        Dim settings As frmmain2 = Forms.frmmain2
        Assert.True(settings.Visible)
        Assert.False(menu.Visible)

        RoundTrip(settings, settings.Button1, Function() Forms.filmsettings1, Function() Forms.filmsettings1.Button1)
        RoundTrip(settings, settings.Button2, Function() Forms.Songsettingsdate, Function() Forms.Songsettingsdate.Button1)
        Raise(settings.Button3)
        Assert.True(Forms.logostyle.Visible)
        RoundTrip(settings, Forms.logostyle.Button1, Function() Forms.ChanelLogoset, Function() Forms.ChanelLogoset.Button3)
        RoundTrip(settings, settings.Button4, Function() Forms.Crawlsettings4, Function() Forms.Crawlsettings4.Button17)

        RoundTrip(settings, settings.Button5, Function() Forms.frmmain3, Function() Forms.frmmain3.Button8)
        Raise(settings.Button6)
        Assert.True(menu.Visible)
        Assert.False(settings.Visible)
    End Sub

    <Fact>
    Public Sub Frmmain3OpensItsSettingsFormsAndEachBackReturnsToIt()
        Dim previous As frmmain2 = Forms.frmmain2
        previous.Show()
        Raise(previous.Button5)
        Dim settings As frmmain3 = Forms.frmmain3

        RoundTrip(settings, settings.Button1, Function() Forms.Crawlersettings, Function() Forms.Crawlersettings.Button17)
        RoundTrip(settings, settings.Button2, Function() Forms.Crawlsettings1, Function() Forms.Crawlsettings1.Button17)
        RoundTrip(settings, settings.Button3, Function() Forms.Crawlsettings2, Function() Forms.Crawlsettings2.Button17)
        RoundTrip(settings, settings.Button4, Function() Forms.Crawlsettings3, Function() Forms.Crawlsettings3.Button17)
        RoundTrip(settings, settings.Button5, Function() Forms.ScoreboardSet, Function() Forms.ScoreboardSet.Button3)
        RoundTrip(settings, settings.Button6, Function() Forms.VideoadSettings, Function() Forms.VideoadSettings.Button3)
        RoundTrip(settings, settings.Button7, Function() Forms.emerVideoSettings, Function() Forms.emerVideoSettings.Button3)

        Raise(settings.Button8)
        Assert.True(previous.Visible)
        Assert.False(settings.Visible)
    End Sub

    <Fact>
    Public Sub AboutGoesBackToTheMainMenu()
        Dim menu As main = MainMenu()
        RoundTrip(menu, menu.btnhelp2, Function() Forms.About, Function() Forms.About.Button1)
    End Sub

    ' frmmain1 shows AutoStartScrren again every 31 seconds; only the first showing starts the playout.
    <Fact>
    Public Sub AutoStartScreenStartsTheSongPlayoutOnceWhenShownAgain()
        Dim menu As frmmain1 = Forms.frmmain1
        menu.Timer2.Enabled = False
        Tick(menu.Timer3)
        Dim notice As AutoStartScrren = Forms.AutoStartScrren
        Assert.True(notice.Visible)
        Assert.True(Forms.Songscreen.Visible)
        Assert.True(Forms.Songscreen.Timer1.Enabled)

        Forms.Songscreen.Timer1.Enabled = False   ' as when Timer1 has loaded today's list
        Tick(notice.Timer1)
        Assert.False(notice.Visible)
        For k As Integer = 0 To 30
            Tick(menu.Timer3)
        Next
        Assert.True(notice.Visible)
        Assert.False(Forms.Songscreen.Timer1.Enabled)
    End Sub
End Class
