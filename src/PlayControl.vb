Imports System.IO

''' <summary>
''' The on-air control panel. Label1 shows the Name of the screen on air (the playout screens write
''' it). The hidden labels Label20, Label10, Label7, Label11, Label8, Label9, Label23 and Label12
''' hold the names of the overlays switched on; the playout screens read them when they start or
''' resume and show each overlay named there. This form is never closed while on air (a new default
''' instance would come up with blank labels): it hides.
''' </summary>
Public Class PlayControl

    ''' <summary>
    ''' ListBox3 holds the clock type as ClockSettings saves it ("1" analog, "2" digital).
    ''' </summary>
    Private Sub PlayControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.SelectedIndex = 0
        Dim sr As New StreamReader("D:\channelHD\clock\Selectclock.txt")
        Do While sr.Peek() > -1
            ListBox3.Items.Add(sr.ReadLine)
        Loop
        sr.Close()
        If ListBox3.Items.Count > 0 Then
            ListBox3.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Once the playout is started the start and Back buttons are locked and the overlay and
    ''' settings groups unlocked, as main's auto start does.
    ''' </summary>
    Private Sub OnAir()
        Button1.Enabled = False
        Button4.Enabled = False
        Button5.Enabled = False
        GroupBox1.Enabled = True
        GroupBox2.Enabled = True
    End Sub

    ''' <summary>
    ''' Starts the song playout: Songscreen's Timer1 loads today's list (a fresh start) and hands on
    ''' to films, breaks and azan at their times.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Songscreen.Show()
        Songscreen.Timer1.Enabled = True
        OnAir()
    End Sub

    ''' <summary>
    ''' Starts the chosen film slot of today as Songscreen does at a film time: schedulescreen with
    ''' the slot in Label50 and its Timer4.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        schedulescreen.Show()
        schedulescreen.Label50.Text = ComboBox1.Text
        schedulescreen.Timer4.Enabled = True
        OnAir()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        main.Show()
        Me.Hide()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            Label20.Text = "crawl1"
            crawl1.Show()
            crawl1.Timer8.Enabled = True
        Else
            Label20.Text = ""
            crawl1.Close()
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then
            Label10.Text = "crawl2"
            crawl2.Show()
            crawl2.Timer8.Enabled = True
        Else
            Label10.Text = ""
            crawl2.Close()
        End If
    End Sub

    ''' <summary>
    ''' The L-shape banner closes the other overlays, as the playout screens do in crawl3 mode; their
    ''' labels stay set, so crawl3 hands the screen back to them in its turn.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked Then
            Label7.Text = "crawl3"
            crawl3.Show()
            crawl3.TopMost = False
            crawl1.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            spotad1.Close()
            Scoreboard.Close()
            crawl3.Timer12.Enabled = True
        Else
            Label7.Text = ""
            crawl3.Close()
        End If
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked Then
            Label11.Text = "crawl4"
            crawl4.Show()
            crawl4.Timer8.Enabled = True
        Else
            Label11.Text = ""
            crawl4.Close()
        End If
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked Then
            Label9.Text = "spotad1"
            spotad1.Show()
        Else
            Label9.Text = ""
            spotad1.Close()
        End If
    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked Then
            Label23.Text = "spotad2"
            spotad2.Show()
        Else
            Label23.Text = ""
            spotad2.Close()
        End If
    End Sub

    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        If CheckBox8.Checked Then
            Label12.Text = "Scoreboard"
            Scoreboard.Show()
        Else
            Label12.Text = ""
            Scoreboard.Close()
        End If
    End Sub

    ''' <summary>
    ''' ChanelLogoset sets this box to mirror its own choice and shows or closes ChLogo itself, so
    ''' this only shows or closes the logo.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked Then
            ChLogo.Show()
        Else
            ChLogo.Close()
        End If
    End Sub

    ''' <summary>
    ''' Shows the clock of the saved type. With no type saved yet, ClockSettings opens to choose
    ''' one; its Exit clears this box when none was chosen.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        If CheckBox10.Checked Then
            If ListBox3.Text = "1" Then
                clock.Show()
            ElseIf ListBox3.Text = "2" Then
                Label8.Text = "clockDigital"
                clockDigital.Show()
            Else
                ClockSettings.Show()
            End If
        Else
            Label8.Text = ""
            clock.Close()
            clockDigital.Close()
        End If
    End Sub

    ' The on-air settings forms open with their on-air buttons (Update, View Online, Exit) shown;
    ' their Exit shows this form again.

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ChanelLogoset.Show()
        ChanelLogoset.Button4.Visible = True
        ChanelLogoset.Button5.Visible = True
        Me.Hide()
    End Sub

    ''' <summary>
    ''' ClockSettings' Exit shows this form only when it has to clear CheckBox10, so this form stays
    ''' shown.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ClockSettings.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Crawlsettings1.Show()
        Crawlsettings1.Button23.Visible = True
        Crawlsettings1.Button24.Visible = True
        Me.Hide()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Crawlsettings2.Show()
        Crawlsettings2.Button23.Visible = True
        Crawlsettings2.Button24.Visible = True
        Me.Hide()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Crawlsettings3.Show()
        Crawlsettings3.Button22.Visible = True
        Crawlsettings3.Button23.Visible = True
        Crawlsettings3.Button24.Visible = True
        Me.Hide()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Crawlsettings4.Show()
        Crawlsettings4.Button22.Visible = True
        Crawlsettings4.Button23.Visible = True
        Crawlsettings4.Button24.Visible = True
        Me.Hide()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ScoreboardSet.Show()
        ScoreboardSet.Button4.Visible = True
        ScoreboardSet.Button5.Visible = True
        Me.Hide()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        emerVideoSettings.Show()
        emerVideoSettings.Button21.Visible = True
        emerVideoSettings.Button22.Visible = True
        emerVideoSettings.Button23.Visible = True
        Me.Hide()
    End Sub
End Class
