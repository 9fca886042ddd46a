Public Class SongTests
    Inherits Harness

    ' Songscreen as it stands before a start: its clock timer off, so the day the test sets stays.
    Private Function Screen(ByVal day As String) As Songscreen
        Dim s As Songscreen = Forms.Songscreen
        s.Show()
        s.Timer2.Enabled = False
        s.Label9.Text = day
        Return s
    End Function

    <Fact>
    Public Sub SongSettingsForADayWritesTheListSongscreenPlays()
        Dim a As String = Wave("a.wav", 1)
        Dim b As String = Wave("b.wav", 1)
        Dim day As Integer = If(Now.Day = 12, 13, 12)
        Dim calendar As Songsettingsdate = Forms.Songsettingsdate
        calendar.Show()
        Pick(calendar.MonthCalendar1, New Date(Now.Year, Now.Month, day))
        Dim settings As songSettings = Forms.songSettings
        Assert.Equal(CStr(day), settings.Label9.Text)
        ' What the file dialog of Add would put in the list.
        settings.ListBox1.Items.Add(a)
        settings.ListBox1.Items.Add(b)
        settings.TextBox1.Text = "Morning songs"
        Raise(settings.Button3)
        Raise(settings.Button4)
        Assert.True(calendar.Visible)

        Dim s As Songscreen = Screen(CStr(day))
        Tick(s.Timer1)
        Tick(s.Timer3)
        Assert.Equal(a, s.AxWindowsMediaPlayer1.URL)
        Assert.Equal(2, s.ListBox1.Items.Count)
        Assert.Equal("Morning songs", s.ListBox2.Text)
    End Sub

    <Fact>
    Public Sub SongSettingsLoadsTheDayWhenLabel9Changes()
        File.WriteAllText(Data("Songlist\Date3\Playlist1.txt"), "x.mp4" & vbCrLf & "y.mp4" & vbCrLf)
        File.WriteAllText(Data("Songlist\Date3\songname1.txt"), "Evening" & vbCrLf)
        Directory.Delete(Data("Songlist\Date4"), True)
        Dim settings As songSettings = Forms.songSettings
        settings.Show()
        settings.Label9.Text = "3"
        Assert.Equal({"x.mp4", "y.mp4"}, settings.ListBox1.Items.Cast(Of String)())
        Assert.Equal("Evening", settings.TextBox1.Text)
        settings.ListBox1.SelectedIndex = 0
        Raise(settings.Button2)
        Assert.Equal({"y.mp4"}, settings.ListBox1.Items.Cast(Of String)())
        ' The same instance, the next day: a day without a folder starts empty, and Save makes it.
        settings.Label9.Text = "4"
        Assert.Empty(settings.ListBox1.Items)
        Assert.Equal("", settings.TextBox1.Text)
        Raise(settings.Button3)
        Assert.Equal({""}, File.ReadAllLines(Data("Songlist\Date4\songname1.txt")))
    End Sub

    ' Day 06 is one of the two days whose resume preselected item 0.
    <Fact>
    Public Sub SongscreenPlaysItemAfterItemAndResumesWhereItStopped()
        Dim a As String = Wave("a.wav", 1)
        Dim b As String = Wave("b.wav", 2)
        File.WriteAllText(Data("Songlist\Date6\Playlist1.txt"), a & vbCrLf & b & vbCrLf)
        File.WriteAllText(Data("Songlist\Date6\songname1.txt"), "Morning songs" & vbCrLf)
        Dim s As Songscreen = Screen("06")
        Tick(s.Timer1)
        Tick(s.Timer3)
        Assert.Equal(a, s.AxWindowsMediaPlayer1.URL)
        Assert.True(s.Timer19.Enabled)
        Threading.Thread.Sleep(1100)
        Tick(s.Timer4)
        Assert.Equal(b, s.AxWindowsMediaPlayer1.URL)
        Threading.Thread.Sleep(500)
        Tick(s.Timer4)
        Tick(s.Timer19)
        Assert.Equal({"1"}, File.ReadAllLines(Data("song prev position\Lfileno.txt")))
        Assert.Equal({"Morning songs"}, File.ReadAllLines(Data("song prev position\Lfname.txt")))
        Dim saved As Double = CDbl(File.ReadAllLines(Data("song prev position\Ltpos.txt"))(0))
        Assert.InRange(saved, 0.4, 1.5)
        s.Close()

        ' A new instance that has not played yet does not save over the position.
        Assert.False(Forms.Songscreen.Timer19.Enabled)
        s = Screen("06")
        Tick(s.Timer7)
        Tick(s.Timer6)
        Assert.Equal(b, s.AxWindowsMediaPlayer1.URL)
        Assert.InRange(s.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition, saved, saved + 0.5)
        Assert.True(s.Timer19.Enabled)
    End Sub

    <Fact>
    Public Sub ABreakMinuteSavesThePositionAndHandsToTheBreakScreen()
        File.WriteAllText(Data("Songlist\Date5\Playlist1.txt"), Wave("a.wav", 2) & vbCrLf)
        File.WriteAllText(Data("Songlist\Date5\songname1.txt"), "Morning songs" & vbCrLf)
        File.WriteAllText(Data("Videoad\time1.txt"), "07" & vbCrLf)
        ' A second break set to the same minute is not started too.
        File.WriteAllText(Data("Videoad\time2.txt"), "07" & vbCrLf)
        Dim s As Songscreen = Screen("05")
        s.Label26.Text = "07"
        Tick(s.Timer1)
        Tick(s.Timer3)
        Threading.Thread.Sleep(300)
        Tick(s.Timer4)
        Tick(s.Timer5)
        Assert.False(s.Timer5.Enabled)
        Assert.False(s.Timer9.Enabled)
        Tick(s.Timer8)
        Assert.True(s.IsDisposed)
        Assert.Equal({"0"}, File.ReadAllLines(Data("song prev position\Lfileno.txt")))
        Assert.InRange(CDbl(File.ReadAllLines(Data("song prev position\Ltpos.txt"))(0)), 0.2, 1)
        Dim breakScreen As BreackScreen = Forms.BreackScreen
        Assert.Equal("1", breakScreen.Label9.Text)
        Assert.Equal("Morning songs", breakScreen.Label7.Text)
        Assert.True(breakScreen.Timer4.Enabled)
        breakScreen.Timer4.Enabled = False
    End Sub

    ' A day whose song title file is missing is read once, so its playlist is not doubled.
    <Fact>
    Public Sub ADayFileThatFailsToOpenIsNotReadAgain()
        File.WriteAllText(Data("Songlist\Date5\Playlist1.txt"), Wave("a.wav", 2) & vbCrLf)
        File.Delete(Data("Songlist\Date5\songname1.txt"))
        Dim s As Songscreen = Screen("05")
        s.Timer1.Enabled = True
        Assert.ThrowsAny(Of Exception)(Sub() Tick(s.Timer1))
        Assert.False(s.Timer1.Enabled)
    End Sub

    ' A break at once on a resume, before the player is first read, saves the resumed position.
    <Fact>
    Public Sub ABreakRightAtAResumeSavesTheResumedPosition()
        File.WriteAllText(Data("Songlist\Date5\Playlist1.txt"), Wave("a.wav", 2) & vbCrLf)
        File.WriteAllText(Data("Songlist\Date5\songname1.txt"), "Morning songs" & vbCrLf)
        File.WriteAllText(Data("song prev position\Lfileno.txt"), "0" & vbCrLf)
        File.WriteAllText(Data("song prev position\Ltpos.txt"), "0.5" & vbCrLf)
        File.WriteAllText(Data("Videoad\time1.txt"), "07" & vbCrLf)
        Dim s As Songscreen = Screen("05")
        s.Label26.Text = "07"
        Tick(s.Timer7)
        Tick(s.Timer6)
        Tick(s.Timer5)
        Tick(s.Timer8)
        Assert.True(s.IsDisposed)
        Assert.Equal({"0.5"}, File.ReadAllLines(Data("song prev position\Ltpos.txt")))
        Forms.BreackScreen.Timer4.Enabled = False
    End Sub

    <Fact>
    Public Sub SongTitlebandShowsTheDaysTitle()
        File.WriteAllText(Data("Songlist\Date5\songname1.txt"), "Morning songs" & vbCrLf)
        File.WriteAllText(Data("Film name display\positionT.txt"), "120" & vbCrLf)
        File.WriteAllText(Data("Film name display\positionL.txt"), "40" & vbCrLf)
        Dim s As Songscreen = Screen("05")
        Tick(s.Timer12)
        Dim band As SongTitleband = Forms.SongTitleband
        band.Show()
        Tick(band.Timer6)
        Assert.Equal("Morning songs", band.Label1.Text)
        Assert.Equal(New Drawing.Point(40, 120), band.Location)
    End Sub
End Class
