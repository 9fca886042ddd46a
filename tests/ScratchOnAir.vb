Public Class ScratchOnAir
    Inherits Harness
    <Fact>
    Public Sub Spotad2()
        Dim a As String = Wave("a.wav", 0.3), c As String = Wave("b.wav", 0.3)
        File.WriteAllLines(Data("spotad2\spotad2.txt"), {a, c})
        Dim f As spotad2 = Forms.spotad2
        f.Show()
        Assert.True(PumpUntil(Function() Not f.Timer1.Enabled, 2))
        Console.WriteLine("spotad2 bounds " & f.Bounds.ToString() & " " & f.Opacity)
        Assert.Equal(a, f.AxWindowsMediaPlayer1.URL)
        Assert.True(PumpUntil(Function() f.AxWindowsMediaPlayer1.URL = c, 3))
        Assert.True(PumpUntil(Function() f.AxWindowsMediaPlayer1.URL = a, 3))
        ' shipped empty list
    End Sub
    <Fact>
    Public Sub ShippedSpotsAndBoard()
        Dim f As spotad1 = Forms.spotad1
        f.Show()
        Dim g As spotad2 = Forms.spotad2
        g.Show()
        Dim b As Scoreboard = Forms.Scoreboard
        b.Show()
        PumpUntil(Function() False, 1)
        Console.WriteLine("shipped " & f.Bounds.ToString() & g.Bounds.ToString() & b.Bounds.ToString())
        Dim s As ScoreboardSet = Forms.ScoreboardSet
        s.Show()
        Raise(s.Button5)
        Assert.True(Forms.PlayControl.Visible)
        Assert.True(s.IsDisposed)
        Dim e As emerVideoSettings = Forms.emerVideoSettings
        e.Show()
        Raise(e.Button22)
        Assert.True(e.IsDisposed)
        Console.WriteLine("msgs " & String.Join("|", Messages))
    End Sub
End Class
