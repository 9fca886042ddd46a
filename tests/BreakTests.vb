Public Class BreakTests
    Inherits Harness

    <Fact>
    Public Sub VideoadSettingsPartOneSaveWritesPlaylistTimeAndBreakScreenFiles()
        Dim a As String = Wave("ad1.wav", 1), b As String = Wave("ad2.wav", 2)
        Dim form As VideoadSettings = Forms.VideoadSettings
        form.Show()
        form.ListBox1.Items.Add(a)
        form.ListBox1.Items.Add(b)
        form.TextBox5.Text = "05"
        form.TextBox1.Text = Data("breack screen\screen.jpg")
        form.TextBox6.Text = "3"
        Raise(form.Button2)
        Assert.Equal({a, b}, File.ReadAllLines(Data("Videoad\Playlist1.txt")))
        Assert.Equal({"05"}, File.ReadAllLines(Data("Videoad\time1.txt")))
        Assert.Equal({Data("breack screen\screen.jpg")}, File.ReadAllLines(Data("breack screen\screen.txt")))
        Assert.Equal({"3"}, File.ReadAllLines(Data("breack screen\staytime.txt")))
        ' Saving steps the preview through the clips; the duration shown is the last one opened.
        Assert.Equal("00:02", form.Label15.Text)
        Assert.Contains("Part 1, scrren and stay time  saved", Messages)
    End Sub

    <Fact>
    Public Sub VideoadSettingsRemoveDropsTheSelectedClipAndPreviewsTheFirst()
        Dim a As String = Wave("ad1.wav", 1), b As String = Wave("ad2.wav", 2)
        File.WriteAllLines(Data("Videoad\Playlist3.txt"), {a, b})
        Dim form As VideoadSettings = Forms.VideoadSettings
        form.Show()
        form.ListBox3.SelectedIndex = 0
        Assert.Equal("00:01", form.Label24.Text)
        Raise(form.Button19)
        Assert.Equal(b, form.AxWindowsMediaPlayer3.URL)
        Assert.Equal("00:02", form.Label24.Text)
        Raise(form.Button8)
        Assert.Equal({b}, File.ReadAllLines(Data("Videoad\Playlist3.txt")))
    End Sub

    <Fact>
    Public Sub SongSideBreakPlaysAdPartOneThenReturnsToTheSongResume()
        Dim a As String = Wave("ad1.wav", 1), b As String = Wave("ad2.wav", 1)
        File.WriteAllLines(Data("Videoad\Playlist1.txt"), {a, b})
        File.WriteAllText(Data("breack screen\staytime.txt"), "2" & vbCrLf)
        Dim brk As BreackScreen = Forms.BreackScreen
        Dim ad As Advertisescreen = Forms.Advertisescreen
        ' As Songscreen's Timer8 hands over at the minute of part 1.
        brk.Show()
        brk.Label9.Text = "1"
        brk.Label7.Text = "Morning songs"
        brk.Timer4.Enabled = True
        ' The break screen stays for staytime.txt seconds (one tick a second).
        Tick(brk.Timer4)
        Assert.False(brk.IsDisposed)
        Tick(brk.Timer4)
        Assert.True(brk.IsDisposed)
        Assert.True(ad.Visible)
        Assert.Equal("1", ad.Label55.Text)
        Assert.True(ad.Timer3.Enabled)
        Tick(ad.Timer3)
        Assert.Equal(a, ad.AxWindowsMediaPlayer1.URL)
        Assert.Equal("Advertisescreen", Forms.PlayControl.Label1.Text)
        Assert.True(PumpUntil(Function() ad.AxWindowsMediaPlayer1.URL = b))
        Assert.True(PumpUntil(Function() Application.OpenForms("BreackScreen") IsNot Nothing))
        Dim back As BreackScreen = Forms.BreackScreen
        Assert.Equal("Morning songs", back.Label7.Text)
        Assert.True(back.Timer5.Enabled)
        Tick(back.Timer5)
        Tick(back.Timer5)
        Assert.True(Forms.Songscreen.Visible)
        Assert.True(Forms.Songscreen.Timer7.Enabled)
        Assert.True(Forms.Songscreen.Timer13.Enabled)
        Assert.True(ad.IsDisposed)
        Assert.True(back.IsDisposed)
    End Sub

    <Fact>
    Public Sub FilmSideBreakPlaysItsPartThenReturnsToTheFilmResume()
        Dim a As String = Wave("ad1.wav", 1)
        File.WriteAllLines(Data("Videoad\Playlist2.txt"), {a})
        File.WriteAllText(Data("breack screen\staytime.txt"), "1" & vbCrLf)
        Dim brk As BreackScreen = Forms.BreackScreen
        Dim ad As Advertisescreen = Forms.Advertisescreen
        ' As Filmscreen's Timer9 hands over at the minute of part 2.
        brk.Show()
        brk.Label9.Text = "2"
        brk.Label7.Text = "The film"
        brk.Timer2.Enabled = True
        Tick(brk.Timer2)
        Assert.Equal("2", ad.Label55.Text)
        Assert.True(ad.Timer1.Enabled)
        Tick(ad.Timer1)
        Assert.Equal(a, ad.AxWindowsMediaPlayer1.URL)
        Assert.True(PumpUntil(Function() Application.OpenForms("BreackScreen") IsNot Nothing))
        Dim back As BreackScreen = Forms.BreackScreen
        Assert.Equal("The film", back.Label7.Text)
        Assert.True(back.Timer3.Enabled)
        Dim film As Filmscreen = Forms.Filmscreen
        Tick(back.Timer3)
        Assert.True(film.Visible)
        Assert.True(film.Timer7.Enabled)
        Assert.True(ad.IsDisposed)
    End Sub

    <Fact>
    Public Sub AzanSlotShowsAzanscreenWithTheBandTitledForThePrayerThenReturns()
        File.WriteAllText(Data("breack screen\staytime.txt"), "1" & vbCrLf)
        Dim brk As BreackScreen = Forms.BreackScreen
        ' As Songscreen's Timer16 hands over at the time of Asr.
        brk.Show()
        brk.Label9.Text = "7"
        brk.Label7.Text = "Morning songs"
        brk.Label4.Text = "Returning after the Azan of Asr"
        brk.Timer4.Enabled = True
        Tick(brk.Timer4)
        Dim azan As Azanscreen = Forms.Azanscreen
        Dim band As AzanTitleband = Forms.AzanTitleband
        Assert.True(azan.Visible)
        Assert.Equal("3", azan.Label55.Text)
        Assert.True(band.Visible)
        Assert.True(band.Timer6.Enabled)
        Tick(band.Timer6)
        Assert.Equal("Azan of Asr", band.Label1.Text)
        Dim songs As Songscreen = Forms.Songscreen
        ' The band opens, stays for stay.txt seconds and closes (its timers ticked here as the
        ' clock would); the next tick of Azanscreen resumes the songs.
        For n As Integer = 1 To 300
            If band.Timer1.Enabled Then Tick(band.Timer1)
            If band.Timer2.Enabled Then Tick(band.Timer2)
            If band.Timer3.Enabled Then Tick(band.Timer3)
        Next
        Assert.False(songs.Visible)
        Assert.True(band.Timer4.Enabled)
        Tick(azan.Timer2)
        Assert.True(songs.Visible)
        Assert.True(songs.Timer7.Enabled)
    End Sub

    ' The break screen names itself on air, so the emergency video's View Online does not save a
    ' closed Songscreen over the position the break will resume.
    <Fact>
    Public Sub EmergencyViewOnlineDuringABreakLeavesTheSongPositionAlone()
        File.WriteAllText(Data("song prev position\Lfileno.txt"), "1" & vbCrLf)
        File.WriteAllText(Data("song prev position\Ltpos.txt"), "0.5" & vbCrLf)
        Dim control As PlayControl = Forms.PlayControl
        control.Label1.Text = "Songscreen"
        Dim brk As BreackScreen = Forms.BreackScreen
        brk.Show()
        brk.Label9.Text = "1"
        Raise(control.Button11)
        Raise(Forms.emerVideoSettings.Button21)
        Assert.Equal({"1"}, File.ReadAllLines(Data("song prev position\Lfileno.txt")))
        Assert.Equal({"0.5"}, File.ReadAllLines(Data("song prev position\Ltpos.txt")))
        Assert.Null(Application.OpenForms("EmerVideoScreen"))
    End Sub
End Class
