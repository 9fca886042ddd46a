Imports System.Drawing

Public Class OnAirTests
    Inherits Harness

    <Fact>
    Public Sub ScoreboardSetSaveOpensScoreboardAtTheSavedPlaceAndSize()
        Dim clip As String = Wave("title.wav", 0.3)
        Dim control As PlayControl = Forms.PlayControl
        Raise(control.Button10)
        Dim s As ScoreboardSet = Forms.ScoreboardSet
        s.TextBox1.Text = clip
        s.TextBox8.Text = "300" : s.TextBox7.Text = "120" : s.TextBox2.Text = "250" : s.TextBox3.Text = "60"
        Raise(s.Button2)
        Assert.Equal({clip}, File.ReadAllLines(Data("Scoreboard\ScTitle.txt")))
        Raise(s.Button5)
        Assert.True(control.Visible)

        control.CheckBox8.Checked = True
        Dim b As Scoreboard = Forms.Scoreboard
        Assert.True(b.Visible)
        Assert.Equal(New Rectangle(250, 60, 300, 120), b.Bounds)
        Assert.False(b.Panel1.Visible)
        Assert.Equal(clip, b.AxWindowsMediaPlayer1.URL)
        ' The title clip starts again each time it ends.
        Dim opened As Integer = 0
        AddHandler b.AxWindowsMediaPlayer1.OpenStateChange, Sub(o, e) opened += 1
        Assert.True(PumpUntil(Function() opened >= 1, 3))
    End Sub

    <Fact>
    Public Sub ViewSavePutsTheScoreOntoTheLiveScoreboard()
        Raise(Forms.PlayControl.Button10)
        Dim s As ScoreboardSet = Forms.ScoreboardSet
        Raise(s.Button4)
        Dim b As Scoreboard = Forms.Scoreboard
        Assert.True(b.Visible)
        Dim height As Integer = b.Height
        s.CheckBox3.Checked = True
        Assert.True(b.Panel1.Visible)
        s.TextBox5.Text = "2 : 1"
        s.CheckBox1.Checked = False
        Raise(s.Button6)
        Assert.Equal("2 : 1", b.TextBox4.Text)
        Assert.Equal(Color.Chocolate, b.TextBox4.BackColor)
        Assert.Equal(height + 50, b.Height)
        Raise(s.Button6)
        Assert.Equal(height + 50, b.Height)
        Assert.Equal("Checked", File.ReadAllText(Data("Scoreboard\Scstate.txt")).Trim())
        Assert.Equal("2 : 1", File.ReadAllText(Data("Scoreboard\Score.txt")).Trim())

        ' Shown again (as the playout screens do), the board takes the saved score.
        b.Close()
        b = Forms.Scoreboard
        b.Show()
        Assert.True(b.Panel1.Visible)
        Assert.Equal("2 : 1", b.TextBox4.Text)
        Assert.Equal(Color.Chocolate, b.TextBox4.BackColor)
    End Sub

    <Fact>
    Public Sub Spotad1LoopsItsTwoItemList()
        Dim a As String = Wave("a.wav", 0.3), c As String = Wave("b.wav", 0.3)
        File.WriteAllLines(Data("spotad1\spotad1.txt"), {a, c})
        File.WriteAllText(Data("spotad1\spotad1width.txt"), "320") : File.WriteAllText(Data("spotad1\spotad1height.txt"), "240")
        File.WriteAllText(Data("spotad1\LPosspotad1.txt"), "20") : File.WriteAllText(Data("spotad1\Tposspotad1.txt"), "30")
        File.WriteAllText(Data("spotad1\trans.txt"), "0.8") : File.WriteAllText(Data("spotad1\sound.txt"), "1")
        Forms.PlayControl.CheckBox6.Checked = True
        Dim f As spotad1 = Forms.spotad1
        Assert.True(f.Visible)
        Assert.True(PumpUntil(Function() Not f.Timer1.Enabled, 2))
        Assert.Equal(New Rectangle(20, 30, 320, 240), f.Bounds)
        Assert.Equal(0.8, f.Opacity, 2)
        Assert.True(PumpUntil(Function() f.AxWindowsMediaPlayer1.settings.mute, 1))
        Assert.Equal(a, f.AxWindowsMediaPlayer1.URL)
        Assert.True(PumpUntil(Function() f.AxWindowsMediaPlayer1.URL = c, 3))
        Assert.True(PumpUntil(Function() f.AxWindowsMediaPlayer1.URL = a, 3))
    End Sub

    <Fact>
    Public Sub EmergencyVideoInterruptsTheSongPlayoutAndResumesItAtTheSavedItem()
        Dim a As String = Wave("a.wav", 0.3), b As String = Wave("b.wav", 5), em As String = Wave("em.wav", 0.3)
        File.WriteAllLines(Data("Songlist\Date" & Today.Day & "\Playlist1.txt"), {a, b})
        File.WriteAllLines(Data("Songlist\Date" & Today.Day & "\songname1.txt"), {"Morning songs"})
        Dim control As PlayControl = Forms.PlayControl
        Raise(control.Button1)
        Dim song As Songscreen = Forms.Songscreen
        Tick(song.Timer2)
        Tick(song.Timer1)
        Tick(song.Timer3)
        ' With no crawler record set, crawl1 (shown with the playout) would end the program.
        Forms.crawl1.Timer5.Enabled = False
        Threading.Thread.Sleep(400)
        Tick(song.Timer4)
        Assert.Equal(b, song.AxWindowsMediaPlayer1.URL)
        Threading.Thread.Sleep(400)
        Tick(song.Timer4)

        Raise(control.Button11)
        Dim s As emerVideoSettings = Forms.emerVideoSettings
        s.ListBox1.Items.Add(em)
        Raise(s.Button2)
        Assert.Equal({em}, File.ReadAllLines(Data("Emergency video\Playlist1.txt")))
        Raise(s.Button21)
        Assert.True(song.IsDisposed)
        Assert.Equal({"1"}, File.ReadAllLines(Data("song prev position\Lfileno.txt")))
        Dim saved As Double = CDbl(File.ReadAllLines(Data("song prev position\Ltpos.txt"))(0))
        Assert.True(saved >= 0.3)
        Dim v As EmerVideoScreen = Forms.EmerVideoScreen
        Assert.True(v.Visible)
        Tick(v.Timer1)
        Assert.Equal(em, v.AxWindowsMediaPlayer1.URL)
        Threading.Thread.Sleep(400)
        Tick(v.Timer2)

        ' At the end of its list the song playout resumes at the saved item and position.
        Assert.True(v.IsDisposed)
        Dim back As Songscreen = Forms.Songscreen
        Assert.True(back.Visible)
        Assert.True(back.Timer7.Enabled)
        Tick(back.Timer2)
        Tick(back.Timer7)
        Tick(back.Timer6)
        Assert.Equal(b, back.AxWindowsMediaPlayer1.URL)
        Assert.InRange(back.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition, saved, saved + 0.5)
    End Sub
End Class
