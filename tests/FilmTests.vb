Public Class FilmTests
    Inherits Harness

    ' Today's film list folder, as Filmscreen reads it (Date<day of month>).
    Private Function DayFile(ByVal file As String) As String
        Return Data("Filmlist\Date" & Now.Day & "\" & file)
    End Function

    ' Filmscreen shown, its clock labels set (Timer1), the slot's film loaded (Timer2) and started (Timer3).
    Private Function StartFilm(ByVal slot As String) As Filmscreen
        Dim film As Filmscreen = Forms.Filmscreen
        film.Show()
        Tick(film.Timer1)
        film.Label22.Text = slot
        Tick(film.Timer2)
        Tick(film.Timer3)
        Return film
    End Function

    <Fact>
    Public Sub FilmDate1WritesTheSlotFilesFilmscreenPlays()
        Dim a As String = Wave("a.wav", 1)
        Dim calendar As filmsettings1 = Forms.filmsettings1
        calendar.Show()
        ' Moving to another month changes the selection but picks no day.
        calendar.MonthCalendar1.SetDate(Date.Today.AddMonths(1))
        Assert.True(calendar.Visible)
        Pick(calendar.MonthCalendar1, Date.Today.AddYears(1))
        Dim dates As FilmDate1 = Forms.FilmDate1
        Assert.Equal(CStr(Now.Day), dates.Label9.Text)
        dates.ComboBox1.SelectedIndex = 1
        dates.ListBox1.Items.AddRange({"old.wav", a})
        dates.ListBox1.SelectedIndex = 0
        Raise(dates.Button2)
        dates.TextBox1.Text = "Evening film"
        Raise(dates.Button3)
        Raise(dates.Button4)
        Assert.True(calendar.Visible)

        Assert.Equal({a}, File.ReadAllLines(DayFile("Playlist2.txt")))
        Assert.Equal("Evening film", File.ReadAllLines(DayFile("filmname2.txt"))(0))
        Dim film As Filmscreen = StartFilm("2")
        Assert.Equal(a, film.AxWindowsMediaPlayer3.URL)
        Assert.Equal("Evening film", film.ListBox5.Text)
    End Sub

    <Fact>
    Public Sub FilmDate1LoadsTheDayWhenLabel9Changes()
        File.WriteAllLines(DayFile("Playlist3.txt"), {"x.wav", "y.wav"})
        File.WriteAllLines(DayFile("filmname3.txt"), {"Night film"})
        Dim dates As FilmDate1 = Forms.FilmDate1
        dates.Show()
        dates.ComboBox1.SelectedIndex = 2
        dates.Label9.Text = CStr(Now.Day)
        Assert.Equal({"x.wav", "y.wav"}, dates.ListBox1.Items.Cast(Of String)().ToArray())
        Assert.Equal("Night film", dates.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub SchedulescreenStartsTheSlotOnFilmscreen()
        Dim a As String = Wave("a.wav", 2)
        File.WriteAllLines(DayFile("Playlist2.txt"), {a})
        Dim schedule As schedulescreen = Forms.schedulescreen
        schedule.Show()
        schedule.Label50.Text = "2"
        schedule.Timer4.Enabled = True
        Assert.Equal("schedulescreen", Forms.PlayControl.Label1.Text)
        Tick(schedule.Timer4)

        Dim film As Filmscreen = Forms.Filmscreen
        Assert.Equal("2", film.Label22.Text)
        Assert.True(film.Timer2.Enabled)
        Tick(film.Timer1)
        Tick(film.Timer2)
        Tick(film.Timer3)
        Assert.Equal(a, film.AxWindowsMediaPlayer3.URL)
        Assert.Equal("Filmscreen", Forms.PlayControl.Label1.Text)
    End Sub

    <Fact>
    Public Sub SchedulescreenResumedAfterAnEmergencyVideoResumesTheFilm()
        Dim schedule As schedulescreen = Forms.schedulescreen
        schedule.Show()
        schedule.Timer6.Enabled = True
        Tick(schedule.Timer6)
        Assert.True(Forms.Filmscreen.Timer7.Enabled)
        Assert.Equal("schedulescreen", Forms.PlayControl.Label1.Text)
    End Sub

    <Fact>
    Public Sub FilmscreenPlaysTheSlotThroughAndHandsBackToSongscreen()
        Dim a As String = Wave("a.wav", 1)
        Dim b As String = Wave("b.wav", 1)
        File.WriteAllLines(DayFile("Playlist1.txt"), {a, b})
        File.WriteAllLines(DayFile("filmname1.txt"), {"Matinee"})
        Dim film As Filmscreen = StartFilm("1")
        Assert.Equal(a, film.AxWindowsMediaPlayer3.URL)

        Threading.Thread.Sleep(1100)
        Tick(film.Timer4)
        Assert.Equal(b, film.AxWindowsMediaPlayer3.URL)
        Assert.Equal("1", film.Label25.Text)
        Threading.Thread.Sleep(1100)
        Tick(film.Timer4)
        Assert.True(film.Timer13.Enabled)
        Tick(film.Timer13)
        Assert.True(Forms.Songscreen.Timer7.Enabled)
        Assert.True(Forms.Songscreen.Timer13.Enabled)
        Assert.True(film.IsDisposed)
        Assert.Equal("1", File.ReadAllLines(Data("film prev position\Llname.txt"))(0))
        Assert.Equal("-1", File.ReadAllLines(Data("film prev position\Lfileno.txt"))(0))
        Assert.Equal("Matinee", File.ReadAllLines(Data("film prev position\Lfname.txt"))(0))
        Assert.Single(File.ReadAllLines(Data("film prev position\Ltpos.txt")))
    End Sub

    <Fact>
    Public Sub FilmscreenResumesAtTheSavedItemAndPosition()
        Dim a As String = Wave("a.wav", 1)
        Dim b As String = Wave("b.wav", 10)
        File.WriteAllLines(DayFile("Playlist3.txt"), {a, b})
        File.WriteAllLines(Data("film prev position\Llname.txt"), {"3"})
        File.WriteAllLines(Data("film prev position\Lfileno.txt"), {"1"})
        File.WriteAllLines(Data("film prev position\Ltpos.txt"), {"1.5"})
        Dim film As Filmscreen = Forms.Filmscreen
        film.Show()
        ' The saved lists are taken as they are, with no fallback line added.
        Assert.Equal(New Object() {"3"}, film.ListBox3.Items.Cast(Of Object)().ToArray())
        Tick(film.Timer1)
        Tick(film.Timer7)
        Assert.True(film.Timer6.Enabled)
        Tick(film.Timer6)

        Assert.Equal("3", film.Label22.Text)
        Assert.Equal(b, film.AxWindowsMediaPlayer3.URL)
        Assert.InRange(CDbl(film.AxWindowsMediaPlayer3.Ctlcontrols.currentPosition), 1.5, 5)
        Assert.True(film.Timer4.Enabled)
    End Sub

    <Fact>
    Public Sub AResumeAfterTheLastFilmItemHandsBackToSongscreen()
        File.WriteAllLines(Data("film prev position\Lfileno.txt"), {"-1"})
        Dim film As Filmscreen = Forms.Filmscreen
        film.Show()
        Tick(film.Timer1)
        Tick(film.Timer7)
        Assert.True(Forms.Songscreen.Timer7.Enabled)
        Assert.True(film.IsDisposed)
    End Sub

    <Fact>
    Public Sub TitlebandShowsTheFilmOnAirAndTheNextWithItsTime()
        File.WriteAllLines(DayFile("filmname1.txt"), {"Matinee"})
        File.WriteAllLines(DayFile("filmname2.txt"), {"Evening film"})
        File.WriteAllLines(Data("FilmPlaytime\FilmPlaytime2.txt"), {"8:00:00 PM"})
        Dim film As Filmscreen = Forms.Filmscreen
        film.Show()
        Tick(film.Timer1)
        film.Label22.Text = "1"
        Tick(film.Timer12)
        Dim band As Titleband = Forms.Titleband
        band.Show()
        Tick(band.Timer6)

        Assert.Equal("Matinee", band.Label1.Text)
        Assert.Equal("Evening film", band.Label2.Text)
        Assert.Equal("8:00:00 PM", band.Label3.Text)
        Assert.True(band.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub AnAdMinuteDuringTheFilmSavesAndHandsToTheBreakScreen()
        Dim a As String = Wave("a.wav", 2)
        File.WriteAllLines(DayFile("Playlist1.txt"), {a})
        File.WriteAllLines(DayFile("filmname1.txt"), {"Matinee"})
        Dim film As Filmscreen = StartFilm("1")
        film.Label27.Text = film.Label26.Text
        Tick(film.Timer5)
        Tick(film.Timer8)

        Dim break As BreackScreen = Forms.BreackScreen
        Assert.Equal("1", break.Label9.Text)
        Assert.Equal("Matinee", break.Label7.Text)
        Assert.True(break.Timer2.Enabled)
        Assert.Equal("1", File.ReadAllLines(Data("film prev position\Llname.txt"))(0))
        Assert.Equal("0", File.ReadAllLines(Data("film prev position\Lfileno.txt"))(0))
    End Sub

    <Fact>
    Public Sub PlayPrevPosErrsOnceNotOnEveryTick()
        Dim film As Filmscreen = Forms.Filmscreen
        Raise(film.Button17)
        Assert.ThrowsAny(Of Exception)(Sub() Tick(film.Timer20))
        Assert.False(film.Timer20.Enabled)
    End Sub
End Class
