Imports System.Drawing

Public Class LogoClockTests
    Inherits Harness

    <Fact>
    Public Sub ChanelLogosetSaveMakesChLogoPlayTheListAtThatPlace()
        Dim a As String = Wave("a.wav", 0.3), b As String = Wave("b.wav", 0.3)
        Raise(Forms.logostyle.Button1)
        Dim f As ChanelLogoset = Forms.ChanelLogoset
        ' Its one-shot timers first take the saved mute state and select the first clip.
        Assert.True(PumpUntil(Function() Not f.Timer3.Enabled AndAlso Not f.Timer4.Enabled, 2))
        f.ListBox1.Items.Clear()
        f.ListBox1.Items.Add(a) : f.ListBox1.Items.Add(b)
        f.TextBox2.Text = "300" : f.TextBox3.Text = "200" : f.TextBox5.Text = "160" : f.TextBox6.Text = "90"
        Raise(f.Button2)
        Assert.Equal({a, b}, File.ReadAllLines(Data("Channel Logo\Chlogo.txt")))
        Assert.Equal("0", File.ReadAllText(Data("Channel Logo\logostyle.txt")).Trim())
        Raise(f.Button3)

        Dim c As ChLogo = Forms.ChLogo
        c.Show()
        Assert.True(PumpUntil(Function() Not c.Timer1.Enabled AndAlso c.Timer4.Enabled, 3))
        Assert.Equal(New Rectangle(300, 200, 160, 90), c.Bounds)
        Assert.Equal(a, c.AxWindowsMediaPlayer1.URL)
        Assert.True(PumpUntil(Function() c.AxWindowsMediaPlayer1.URL = b, 3))
        Assert.True(PumpUntil(Function() c.AxWindowsMediaPlayer1.URL = a, 3))
    End Sub

    <Fact>
    Public Sub ChannelLogosetimageSaveMakesChLogoShowTheImage()
        Dim img As String = Path.Combine(Work, "logo.png")
        Using bmp As New Bitmap(40, 30)
            bmp.Save(img, System.Drawing.Imaging.ImageFormat.Png)
        End Using
        Raise(Forms.logostyle.Button2)
        Dim f As ChannelLogosetimage = Forms.ChannelLogosetimage
        f.TextBox1.Text = img
        f.TextBox2.Text = "310" : f.TextBox3.Text = "210" : f.TextBox5.Text = "40" : f.TextBox6.Text = "30"
        Raise(f.Button2)
        Assert.Equal("1", File.ReadAllText(Data("Channel Logo\logostyle.txt")).Trim())

        Dim c As ChLogo = Forms.ChLogo
        c.Show()
        Assert.True(PumpUntil(Function() Not c.Timer1.Enabled AndAlso Not c.Timer5.Enabled, 3))
        Assert.True(c.PictureBox2.Visible)
        Assert.False(c.AxWindowsMediaPlayer1.Visible)
        Assert.Equal(img, c.PictureBox2.ImageLocation)
        Assert.Equal(New Rectangle(310, 210, 40, 30), c.Bounds)
    End Sub

    <Fact>
    Public Sub ClockSettingsDigitalShowsClockDigitalAtTheSavedPosition()
        Dim s As ClockSettings = Forms.ClockSettings
        s.Show()
        s.CheckBox2.Checked = True
        s.TextBox1.Text = "321" : s.TextBox2.Text = "123"
        Raise(s.Button1)
        Assert.Equal("2", File.ReadAllText(Data("clock\Selectclock.txt")).Trim())
        Dim d As clockDigital = Forms.clockDigital
        Assert.True(d.Visible)
        Tick(d.Timer2)
        Assert.Equal(New Point(321, 123), d.Location)
    End Sub

    <Fact>
    Public Sub ClockSettingsAnalogShowsTheAnalogClock()
        Dim s As ClockSettings = Forms.ClockSettings
        s.Show()
        s.CheckBox1.Checked = True
        s.TextBox1.Text = "400" : s.TextBox2.Text = "300"
        Raise(s.Button1)
        Assert.Equal("1", File.ReadAllText(Data("clock\Selectclock.txt")).Trim())
        Dim a As clock = Forms.clock
        Assert.True(a.Visible)
        Assert.Empty(Application.OpenForms.OfType(Of clockDigital)())
        Tick(a.Timer2)
        Assert.Equal(New Point(400, 300), a.Location)
    End Sub
End Class
