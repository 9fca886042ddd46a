Imports Microsoft.DirectX.AudioVideoPlayback
Imports System
Imports System.IO
Imports WMPLib

''' <summary>
''' Plays one of four ad playlists, chosen by Label55, through Windows Media Player, stepping
''' through the items on timer ticks. At the end of the playlist it hands over to BreackScreen, and
''' at a film start time to schedulescreen.
''' </summary>
Public Class Advertisescreen
   
    Private adVideo As Video
    ''' <summary>
    ''' Reads every list from fixed paths on drive D. A missing file throws and stops the load.
    ''' Lines are added as read, so a blank line becomes an empty entry.
    ''' </summary>
    Private Sub Advertisescreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim int6 As New System.IO.StreamReader("D:\channelHD\ViedeoscreenPosition\VscreenPos.txt")
        Do While int6.Peek > -1
            ListBox47.Items.Add(int6.ReadLine)
        Loop
        int6.Close()
        ' Selecting index 0 puts the first line into ListBox47.Text, which the timers use as the
        ' left position. An empty file makes this line throw.
        ListBox47.SelectedIndex = "0"
        '======================
        Dim int As New System.IO.StreamReader("D:\channelHD\Videoad\Playlist1.txt")
        ' Each playlist line is later passed unchanged as the player URL, one item per line, in
        ' file order.
        Do While int.Peek > -1
            ListBox1.Items.Add(int.ReadLine)
        Loop
        int.Close()

        Dim int1 As New System.IO.StreamReader("D:\channelHD\Videoad\time1.txt")
        Do While int1.Peek > -1
            ListBox5.Items.Add(int1.ReadLine)
        Loop
        int1.Close()
        ' Each time list starts on its first line. An empty file throws here.
        ListBox5.SelectedIndex = "0"
        '===============================

        Dim int2 As New System.IO.StreamReader("D:\channelHD\Videoad\Playlist2.txt")
        Do While int2.Peek > -1
            ListBox2.Items.Add(int2.ReadLine)
        Loop
        int2.Close()

        Dim int3 As New System.IO.StreamReader("D:\channelHD\Videoad\time2.txt")
        Do While int3.Peek > -1
            ListBox6.Items.Add(int3.ReadLine)
        Loop
        int3.Close()
        ListBox6.SelectedIndex = "0"

        '=========================
        Dim int4 As New System.IO.StreamReader("D:\channelHD\Videoad\Playlist3.txt")
        Do While int4.Peek > -1
            ListBox3.Items.Add(int4.ReadLine)
        Loop
        int4.Close()

        Dim int5 As New System.IO.StreamReader("D:\channelHD\Videoad\time3.txt")
        Do While int5.Peek > -1
            ListBox7.Items.Add(int5.ReadLine)
        Loop
        int5.Close()
        ListBox7.SelectedIndex = "0"
        '===========================
        Dim int7 As New System.IO.StreamReader("D:\channelHD\Videoad\Playlist4.txt")
        Do While int7.Peek > -1
            ListBox4.Items.Add(int7.ReadLine)
        Loop
        int7.Close()

        Dim int8 As New System.IO.StreamReader("D:\channelHD\Videoad\time4.txt")
        Do While int8.Peek > -1
            ListBox9.Items.Add(int8.ReadLine)
        Loop
        int8.Close()
        ListBox9.SelectedIndex = "0"
        '====================================
        Dim int9 As New System.IO.StreamReader("D:\channelHD\FilmPlaytime\FilmPlaytime1.txt")
        Do While int9.Peek > -1
            ListBox8.Items.Add(int9.ReadLine)
        Loop
        int9.Close()
        ' Setting the index raises SelectedIndexChanged, which copies the first start time into
        ' the label that Timer6 compares.
        ListBox8.SelectedIndex = "0"

        Dim int11 As New System.IO.StreamReader("D:\channelHD\FilmPlaytime\FilmPlaytime2.txt")
        Do While int11.Peek > -1
            ListBox10.Items.Add(int11.ReadLine)
        Loop
        int11.Close()
        ListBox10.SelectedIndex = "0"

        Dim int12 As New System.IO.StreamReader("D:\channelHD\FilmPlaytime\FilmPlaytime3.txt")
        Do While int12.Peek > -1
            ListBox11.Items.Add(int12.ReadLine)
        Loop
        int12.Close()
        ListBox11.SelectedIndex = "0"

        Dim int13 As New System.IO.StreamReader("D:\channelHD\FilmPlaytime\FilmPlaytime4.txt")
        Do While int13.Peek > -1
            ListBox12.Items.Add(int13.ReadLine)
        Loop
        int13.Close()
        ListBox12.SelectedIndex = "0"

        Dim int14 As New System.IO.StreamReader("D:\channelHD\FilmPlaytime\FilmPlaytime5.txt")
        Do While int14.Peek > -1
            ListBox13.Items.Add(int14.ReadLine)
        Loop
        int14.Close()
        ListBox13.SelectedIndex = "0"

        Dim int15 As New System.IO.StreamReader("D:\channelHD\FilmPlaytime\FilmPlaytime6.txt")
        Do While int15.Peek > -1
            ListBox14.Items.Add(int15.ReadLine)
        Loop
        int15.Close()
        ListBox14.SelectedIndex = "0"

        Dim int16 As New System.IO.StreamReader("D:\channelHD\FilmPlaytime\FilmPlaytime7.txt")
        Do While int16.Peek > -1
            ListBox15.Items.Add(int16.ReadLine)
        Loop
        int16.Close()
        ListBox15.SelectedIndex = "0"


     
    End Sub


    ''' <summary>
    ''' First entry point, enabled by Button1. Label55 holds the slot "1" to "4" and picks the
    ''' playlist. With any other text nothing starts, this timer keeps ticking, and Filmscreen.Close
    ''' runs on every tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' VB converts the selected line of VscreenPos.txt to an Integer here, and a non-numeric
        ' line throws. Only the horizontal position is set.
        Me.Left = ListBox47.Text
        ' Puts this form's name on the control screen as the one on air.
        PlayControl.Label1.Text = Me.Name
        If Label55.Text = "1" Then
            ' The string "0" is converted to Integer 0. An empty playlist file makes this line
            ' throw.
            ListBox1.SelectedIndex = "0"
            AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
            Timer2.Enabled = True
            Timer2.Start()
            Timer1.Enabled = False
        End If
        If Label55.Text = "2" Then
            ListBox2.SelectedIndex = "0"
            AxWindowsMediaPlayer1.URL = ListBox2.SelectedItem
            Timer2.Enabled = True
            Timer2.Start()
            Timer1.Enabled = False
        End If
        If Label55.Text = "3" Then
            ListBox3.SelectedIndex = "0"
            AxWindowsMediaPlayer1.URL = ListBox3.SelectedItem
            Timer2.Enabled = True
            Timer2.Start()
            Timer1.Enabled = False
        End If
        If Label55.Text = "4" Then
            ListBox4.SelectedIndex = "0"
            AxWindowsMediaPlayer1.URL = ListBox4.SelectedItem
            Timer2.Enabled = True
            Timer2.Start()
            Timer1.Enabled = False
        End If
        Filmscreen.Close()
    End Sub

    ''' <summary>
    ''' Polls the player for the chain that Timer1 starts. The break ends by stepping past the last
    ''' item: ListBox rejects an index beyond its items with ArgumentOutOfRangeException, so the
    ''' Catch runs while the last item is still selected.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If Label55.Text = "1" Then
            Try
                Dim index As Integer = ListBox1.SelectedIndex
                ' Only a Stopped state moves on to the next item. While an item plays or loads,
                ' the tick just keeps the timer running.
                If AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsStopped Then
                    ListBox1.SelectedIndex = index + 1
                    AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
                    Timer2.Start()
                Else
                    Timer2.Start()
                End If
            Catch ex As Exception
                ' The hand-over runs only when the player still holds the selected item, which is
                ' the case after running off the end. Any other exception changes nothing, and the
                ' timer stays enabled and keeps polling.
                If AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem Then
                    ' Clearing the selection marks the playlist as finished. Timer7 checks for -1.
                    ListBox1.SelectedIndex = "-1"
                    Timer2.Enabled = False
                    ' Hands on to the break screen with the film name and arms its Timer3. The
                    ' chain from Timer3 and Timer4 arms BreackScreen.Timer5 instead.
                    BreackScreen.Show()
                    ChLogo.Close()
                    BreackScreen.Label7.Text = Label14.Text
                    BreackScreen.Label4.Visible = False
                    BreackScreen.Timer3.Enabled = True

                End If
            End Try
        End If
        If Label55.Text = "2" Then
            Try
                Dim index As Integer = ListBox2.SelectedIndex
                If AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsStopped Then
                    ListBox2.SelectedIndex = index + 1
                    AxWindowsMediaPlayer1.URL = ListBox2.SelectedItem
                    Timer2.Start()
                Else
                    Timer2.Start()
                End If
            Catch ex As Exception
                If AxWindowsMediaPlayer1.URL = ListBox2.SelectedItem Then
                    ListBox2.SelectedIndex = "-1"
                    Timer2.Enabled = False
                    BreackScreen.Show()
                    ChLogo.Close()
                    BreackScreen.Label7.Text = Label14.Text
                    BreackScreen.Label4.Visible = False
                    BreackScreen.Timer3.Enabled = True
                End If
            End Try
        End If
        If Label55.Text = "3" Then
            Try
                Dim index As Integer = ListBox3.SelectedIndex
                If AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsStopped Then
                    ListBox3.SelectedIndex = index + 1
                    AxWindowsMediaPlayer1.URL = ListBox3.SelectedItem
                    Timer2.Start()
                Else
                    Timer2.Start()
                End If
            Catch ex As Exception
                If AxWindowsMediaPlayer1.URL = ListBox3.SelectedItem Then
                    ListBox3.SelectedIndex = "-1"
                    Timer2.Enabled = False
                    BreackScreen.Show()
                    ChLogo.Close()
                    BreackScreen.Label7.Text = Label14.Text
                    BreackScreen.Label4.Visible = False
                    BreackScreen.Timer3.Enabled = True

                End If
            End Try
        End If
        If Label55.Text = "4" Then
            Try
                Dim index As Integer = ListBox4.SelectedIndex
                If AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsStopped Then
                    ListBox4.SelectedIndex = index + 1
                    AxWindowsMediaPlayer1.URL = ListBox4.SelectedItem
                    Timer2.Start()
                Else
                    Timer2.Start()
                End If
            Catch ex As Exception
                If AxWindowsMediaPlayer1.URL = ListBox4.SelectedItem Then
                    ListBox4.SelectedIndex = "-1"
                    Timer2.Enabled = False
                    BreackScreen.Show()
                    ChLogo.Close()
                    BreackScreen.Label7.Text = Label14.Text
                    BreackScreen.Label4.Visible = False
                    BreackScreen.Timer3.Enabled = True
                End If
            End Try
        End If
    End Sub


    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        ' TimeOfDay carries only the time of day, and its text follows the current culture; Timer6
        ' compares this text. No Interval is set, so the timer ticks every 100 ms and no second is
        ' skipped.
        Label10.Text = TimeOfDay
    End Sub

    Private Sub ListBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox8.SelectedIndexChanged
        Label13.Text = ListBox8.Text
    End Sub


    Private Sub ListBox10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox10.SelectedIndexChanged
        Label12.Text = ListBox10.Text
    End Sub


    Private Sub ListBox11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox11.SelectedIndexChanged
        Label11.Text = ListBox11.Text
    End Sub


    Private Sub ListBox12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox12.SelectedIndexChanged
        Label9.Text = ListBox12.Text
    End Sub


    Private Sub ListBox13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox13.SelectedIndexChanged
        Label8.Text = ListBox13.Text
    End Sub


    Private Sub ListBox14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox14.SelectedIndexChanged
        Label7.Text = ListBox14.Text
    End Sub


    Private Sub ListBox15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox15.SelectedIndexChanged
        Label6.Text = ListBox15.Text
    End Sub

    ''' <summary>
    ''' Second entry point. It works like Timer1 but also enables Timer6 to watch for film start
    ''' times, hands the stepping to Timer4, and does not close Filmscreen.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Me.Left = ListBox47.Text
        PlayControl.Label1.Text = Me.Name
        Timer6.Enabled = True
        If Label55.Text = "1" Then
            ListBox1.SelectedIndex = "0"
            AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
            Timer4.Enabled = True
            Timer4.Start()
            Timer3.Enabled = False
        End If
        If Label55.Text = "2" Then
            ListBox2.SelectedIndex = "0"
            AxWindowsMediaPlayer1.URL = ListBox2.SelectedItem
            Timer4.Enabled = True
            Timer4.Start()
            Timer3.Enabled = False
        End If

        If Label55.Text = "3" Then
            ListBox3.SelectedIndex = "0"
            AxWindowsMediaPlayer1.URL = ListBox3.SelectedItem
            Timer4.Enabled = True
            Timer4.Start()
            Timer3.Enabled = False
        End If

        If Label55.Text = "4" Then
            ListBox4.SelectedIndex = "0"
            AxWindowsMediaPlayer1.URL = ListBox4.SelectedItem
            Timer4.Enabled = True
            Timer4.Start()
            Timer3.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Same stepping and end handling as Timer2, for the chain that Timer3 starts. At the end it
    ''' enables BreackScreen.Timer5 rather than Timer3.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        If Label55.Text = "1" Then
            Try
                Dim index As Integer = ListBox1.SelectedIndex
                If AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsStopped Then
                    ListBox1.SelectedIndex = index + 1
                    AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
                    Timer4.Start()

                Else
                    Timer4.Start()
                End If
            Catch ex As Exception
                If AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem Then
                    ListBox1.SelectedIndex = "-1"
                    Timer4.Enabled = False
                    BreackScreen.Show()
                    ChLogo.Close()
                    BreackScreen.Label7.Text = Label14.Text
                    BreackScreen.Label4.Visible = False
                    BreackScreen.Timer5.Enabled = True

                End If
            End Try

        End If
        If Label55.Text = "2" Then
            Try
                Dim index As Integer = ListBox2.SelectedIndex
                If AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsStopped Then
                    ListBox2.SelectedIndex = index + 1
                    AxWindowsMediaPlayer1.URL = ListBox2.SelectedItem
                    Timer4.Start()
                Else
                    Timer4.Start()
                End If
            Catch ex As Exception
                If AxWindowsMediaPlayer1.URL = ListBox2.SelectedItem Then
                    ListBox2.SelectedIndex = "-1"
                    Timer4.Enabled = False
                    BreackScreen.Show()
                    ChLogo.Close()
                    BreackScreen.Label7.Text = Label14.Text
                    BreackScreen.Label4.Visible = False
                  
                    BreackScreen.Timer5.Enabled = True
                End If

            End Try
        End If

        If Label55.Text = "3" Then
            Try
                Dim index As Integer = ListBox3.SelectedIndex
                If AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsStopped Then
                    ListBox3.SelectedIndex = index + 1
                    AxWindowsMediaPlayer1.URL = ListBox3.SelectedItem
                    Timer4.Start()
                Else
                    Timer4.Start()
                End If
            Catch ex As Exception
                If AxWindowsMediaPlayer1.URL = ListBox3.SelectedItem Then
                    ListBox3.SelectedIndex = "-1"
                    Timer4.Enabled = False
                    BreackScreen.Show()
                    ChLogo.Close()
                    BreackScreen.Label7.Text = Label14.Text
                    BreackScreen.Label4.Visible = False
                
                    BreackScreen.Timer5.Enabled = True
                End If
            End Try
        End If
        If Label55.Text = "4" Then
            Try
                Dim index As Integer = ListBox4.SelectedIndex
                If AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsStopped Then
                    ListBox4.SelectedIndex = index + 1
                    AxWindowsMediaPlayer1.URL = ListBox4.SelectedItem
                    Timer4.Start()
                Else
                    Timer4.Start()
                End If
            Catch ex As Exception
                If AxWindowsMediaPlayer1.URL = ListBox4.SelectedItem Then
                    ListBox4.SelectedIndex = "-1"
                    Timer4.Enabled = False
                    BreackScreen.Show()
                    ChLogo.Close()
                    BreackScreen.Label7.Text = Label14.Text
                    BreackScreen.Label4.Visible = False
                   
                    BreackScreen.Timer5.Enabled = True
                End If
            End Try
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Timer1.Enabled = True
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Compares the clock label with the seven film start times and arms the matching timer from
    ''' Timer8 to Timer14. The comparison is on exact text, so each line in the FilmPlaytime files
    ''' must be written exactly as Label10 shows the time, seconds included, or it never fires. If
    ''' several times are equal, one tick arms several timers.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        If Label10.Text = Label13.Text Then

            ' Label13 holds FilmPlaytime1 (ListBox8), so Timer8 sends film "1". The pairs run in
            ' order down to Label6 and Timer14 for film "7".
            Timer8.Enabled = True
            ChLogo.Close()

            ' Disabling on the first match stops later ticks within the same second from arming
            ' the timer again.
            Timer6.Enabled = False
        End If
        If Label10.Text = Label12.Text Then

            Timer9.Enabled = True
            ChLogo.Close()
         
            Timer6.Enabled = False
        End If
        If Label10.Text = Label11.Text Then

            Timer10.Enabled = True
            ChLogo.Close()
       
            Timer6.Enabled = False
        End If
        If Label10.Text = Label9.Text Then

            Timer11.Enabled = True
            ChLogo.Close()
        
            Timer6.Enabled = False
        End If
        If Label10.Text = Label8.Text Then

            Timer12.Enabled = True
            ChLogo.Close()
        
            Timer6.Enabled = False
        End If
        If Label10.Text = Label7.Text Then

            Timer13.Enabled = True
            ChLogo.Close()
         
            Timer6.Enabled = False
        End If
        If Label10.Text = Label6.Text Then

            Timer14.Enabled = True
            ChLogo.Close()
            
            Timer6.Enabled = False
        End If
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    ''' <summary>
    ''' Buttons 2 to 8 overwrite one film start time with TextBox1, in the same order that Timer6
    ''' checks them. The typed text must match Label10's format to ever fire.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Label13.Text = TextBox1.Text
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Label12.Text = TextBox1.Text
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Label11.Text = TextBox1.Text
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Label9.Text = TextBox1.Text
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Label8.Text = TextBox1.Text
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Label7.Text = TextBox1.Text
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Label6.Text = TextBox1.Text
    End Sub


    ''' <summary>
    ''' Position and duration come in seconds as Double. CInt rounds half to even, and the labels
    ''' show minutes and seconds without padding, e.g. 125.6 s becomes 126 s and "2:6". Whole hours
    ''' are dropped, so 3660 s also reads "1:0".
    ''' </summary>
    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        Dim time As System.TimeSpan
        time = New TimeSpan(0, 0, CInt(adVideo.CurrentPosition))
        Dim ab As System.TimeSpan
        ab = New TimeSpan(0, 0, CInt(adVideo.Duration))
        Label15.Text = time.Minutes & ":" & time.Seconds
        Label16.Text = ab.Minutes & ":" & ab.Seconds
        ' Equal texts mean the clip has reached its rounded end. Otherwise Play is called again on
        ' every tick.
        If Label15.Text = Label16.Text Then
            adVideo.Stop()
        Else : adVideo.Play()
        End If
        If ListBox1.SelectedIndex = "-1" Then
            adVideo.Stop()
            Timer4.Enabled = False
            Timer7.Enabled = False
        End If
        If ListBox2.SelectedIndex = "-1" Then
            adVideo.Stop()
            Timer4.Enabled = False
            Timer7.Enabled = False
        End If

    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Shows the schedule screen with film number "1" and starts its Timer4, then closes this form.
    ''' adVideo can be Nothing here, hence the check.
    ''' </summary>
    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        schedulescreen.Show()
        schedulescreen.Label50.Text = "1"
        schedulescreen.Timer4.Enabled = True
        If adVideo IsNot Nothing Then adVideo.Stop()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same as Timer8 for film "2". Timer10 to Timer14 send "3" to "7".
    ''' </summary>
    Private Sub Timer9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer9.Tick
        schedulescreen.Show()
        schedulescreen.Label50.Text = "2"
        schedulescreen.Timer4.Enabled = True
        If adVideo IsNot Nothing Then adVideo.Stop()
        Me.Close()
    End Sub

    Private Sub Timer10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer10.Tick
        schedulescreen.Show()
        schedulescreen.Label50.Text = "3"
        schedulescreen.Timer4.Enabled = True
        If adVideo IsNot Nothing Then adVideo.Stop()
        Me.Close()
    End Sub

    Private Sub Timer11_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer11.Tick
        schedulescreen.Show()
        schedulescreen.Label50.Text = "4"
        schedulescreen.Timer4.Enabled = True
        If adVideo IsNot Nothing Then adVideo.Stop()
        Me.Close()
    End Sub

    Private Sub Timer12_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer12.Tick
        schedulescreen.Show()
        schedulescreen.Label50.Text = "5"
        schedulescreen.Timer4.Enabled = True
        If adVideo IsNot Nothing Then adVideo.Stop()
        Me.Close()
    End Sub

    Private Sub Timer13_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer13.Tick
        schedulescreen.Show()
        schedulescreen.Label50.Text = "6"
        schedulescreen.Timer4.Enabled = True
        If adVideo IsNot Nothing Then adVideo.Stop()
        Me.Close()
    End Sub

    Private Sub Timer14_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer14.Tick
        schedulescreen.Show()
        schedulescreen.Label50.Text = "7"
        schedulescreen.Timer4.Enabled = True
        If adVideo IsNot Nothing Then adVideo.Stop()
        Me.Close()
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click

    End Sub

    Private Sub AxWindowsMediaPlayer1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AxWindowsMediaPlayer1.Enter

    End Sub

 
    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub
End Class
