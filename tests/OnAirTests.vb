Imports System.Drawing

Public Class OnAirTests
    Inherits Harness

    <Fact>
    Public Sub ScoreboardSetSaveOpensScoreboardAtTheSavedPlaceAndSize()
        Dim clip As String = Wave("title.wav", 0.3)
        Dim s As ScoreboardSet = Forms.ScoreboardSet
        s.Show()
        s.TextBox1.Text = clip
        s.TextBox8.Text = "300" : s.TextBox7.Text = "120" : s.TextBox2.Text = "250" : s.TextBox3.Text = "60"
        Raise(s.Button2)
        Assert.Equal({clip}, File.ReadAllLines(Data("Scoreboard\ScTitle.txt")))

        Dim b As Scoreboard = Forms.Scoreboard
        Dim opened As Integer = 0
        AddHandler b.AxWindowsMediaPlayer1.OpenStateChange, Sub(o, e) opened += 1
        b.Show()
        Assert.Equal(New Rectangle(250, 60, 300, 120), b.Bounds)
        Assert.False(b.Panel1.Visible)
        Assert.Equal(clip, b.AxWindowsMediaPlayer1.URL)
        ' The one title clip starts again each time it ends.
        Assert.True(PumpUntil(Function() opened >= 2, 3))
    End Sub

    <Fact>
    Public Sub ViewSavePutsTheScoreOntoTheLiveScoreboard()
        Dim s As ScoreboardSet = Forms.ScoreboardSet
        s.Show()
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
        Dim f As spotad1 = Forms.spotad1
        f.Show()
        Assert.True(PumpUntil(Function() Not f.Timer1.Enabled, 2))
        Assert.Equal(New Rectangle(20, 20, 320, 240), f.Bounds)
        Assert.Equal(a, f.AxWindowsMediaPlayer1.URL)
        Assert.True(PumpUntil(Function() f.AxWindowsMediaPlayer1.URL = c, 3))
        Assert.True(PumpUntil(Function() f.AxWindowsMediaPlayer1.URL = a, 3))
    End Sub
End Class
