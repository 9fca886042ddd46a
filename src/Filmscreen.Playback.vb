' Runs playlist playback on this form through a Windows Media Player control and several timers.
' Timer3 starts playback once. Label22's text ("1" to "7") picks one of seven playlist list boxes.
' Timer3 selects the first entry, loads it, starts Timer4 and Timer5, and opens the overlay forms
' chosen by PlayControl's label flags. Timer4 then polls the player, loads the next entry in the
' same list whenever the player is stopped, and copies the playback position into Label21.
' Stepping past the last entry clears the selection, turns Timer4 off and turns Timer13 on.
Partial Public Class Filmscreen
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ListBox9 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox11 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox12 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox13 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox14 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox15 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox16 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox17 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox18 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its text, "1" to "7", chooses which playlist list box both timer handlers use. Any other
    ''' text means neither handler loads media.
    ''' </summary>
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Timer8 As System.Windows.Forms.Timer
    Friend WithEvents Timer12 As System.Windows.Forms.Timer
    Friend WithEvents Timer13 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Keeps ListBox3 holding the single item "1" and ListBox4 holding ListBox1's current index.
    ''' When Timer4 resets ListBox1 to -1 at the end of the list, this handler runs again and
    ''' ListBox4 then holds -1.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ListBox3.Items.Clear()
        ListBox3.Items.Add("1")
        ' The string "0" is converted to the integer 0 on assignment, so the single item just
        ' added is selected.
        ListBox3.SelectedIndex = "0"

        ListBox4.Items.Clear()
        ListBox4.Items.Add(ListBox1.SelectedIndex)
        ListBox4.SelectedIndex = "0"


    End Sub
    ''' <summary>
    ''' Copies ListBox7's selected text into ListBox5 as its only, selected item. Timer3 selects
    ''' ListBox7's first entry in mode "2", which fires this handler.
    ''' </summary>
    Private Sub ListBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox7.SelectedIndexChanged
        ListBox5.Items.Clear()
        ListBox5.Items.Add(ListBox7.Text)
        ListBox5.SelectedIndex = "0"
    End Sub
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Polling loop for the playlist chosen by Label22. Each mode block reads the list's index,
    ''' advances it only when the player reports stopped, and uses the exception from stepping past
    ''' the end as the signal that the playlist is finished.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        If Label22.Text = "1" Then
            Try

                ' The index is read before any change, so the next entry is always one past the
                ' entry that just finished.
                Dim CurrentPosition = ListBox1.SelectedIndex
                If AxWindowsMediaPlayer3.playState = WMPLib.WMPPlayState.wmppsStopped Then
                    ' With three entries and entry 2 just finished, this sets index 3. That
                    ' throws, the URL is not changed, and control goes to the Catch block below.
                    ListBox1.SelectedIndex = CurrentPosition + 1
                    AxWindowsMediaPlayer3.URL = ListBox1.SelectedItem
                    Timer4.Start()
                Else
                    Timer4.Start()
                End If
                ' currentPosition is a number of seconds, and it is converted to text for the
                ' label. While the player is stopped it is normally 0.
                Label21.Text = AxWindowsMediaPlayer3.Ctlcontrols.currentPosition


            Catch ex As Exception
                ' After the failed step the selection is still the last entry, which matches the
                ' loaded URL. The list is cleared, polling stops and Timer13 takes over. If some
                ' other exception happens while the URL and the selection differ, nothing is
                ' changed and Timer4 keeps ticking.
                If AxWindowsMediaPlayer3.URL = ListBox1.SelectedItem Then
                    ListBox1.SelectedIndex = "-1"
                    Timer4.Enabled = False
                    Timer13.Enabled = True
                End If
            End Try
        End If
        ' Mode "2" repeats the mode "1" steps using ListBox8.
        If Label22.Text = "2" Then
            Try

                Dim CurrentPosition = ListBox8.SelectedIndex
                If AxWindowsMediaPlayer3.playState = WMPLib.WMPPlayState.wmppsStopped Then
                    ListBox8.SelectedIndex = CurrentPosition + 1
                    AxWindowsMediaPlayer3.URL = ListBox8.SelectedItem
                    Timer4.Start()
                Else
                    Timer4.Start()
                End If
                Label21.Text = AxWindowsMediaPlayer3.Ctlcontrols.currentPosition

            Catch ex As Exception
                If AxWindowsMediaPlayer3.URL = ListBox8.SelectedItem Then
                    ListBox8.SelectedIndex = "-1"
                    Timer4.Enabled = False
                    Timer13.Enabled = True
                End If
            End Try
        End If
        ' Modes "3" to "7" repeat the same steps with ListBox10, ListBox12, ListBox14, ListBox16
        ' and ListBox18.
        If Label22.Text = "3" Then
            Try

                Dim CurrentPosition = ListBox10.SelectedIndex
                If AxWindowsMediaPlayer3.playState = WMPLib.WMPPlayState.wmppsStopped Then
                    ListBox10.SelectedIndex = CurrentPosition + 1
                    AxWindowsMediaPlayer3.URL = ListBox10.SelectedItem
                    Timer4.Start()
                Else
                    Timer4.Start()
                End If
                Label21.Text = AxWindowsMediaPlayer3.Ctlcontrols.currentPosition

            Catch ex As Exception
                If AxWindowsMediaPlayer3.URL = ListBox10.SelectedItem Then
                    ListBox10.SelectedIndex = "-1"
                    Timer4.Enabled = False
                    Timer13.Enabled = True
                End If
            End Try
        End If
        If Label22.Text = "4" Then
            Try

                Dim CurrentPosition = ListBox12.SelectedIndex
                If AxWindowsMediaPlayer3.playState = WMPLib.WMPPlayState.wmppsStopped Then
                    ListBox12.SelectedIndex = CurrentPosition + 1
                    AxWindowsMediaPlayer3.URL = ListBox12.SelectedItem
                    Timer4.Start()
                Else
                    Timer4.Start()
                End If
                Label21.Text = AxWindowsMediaPlayer3.Ctlcontrols.currentPosition

            Catch ex As Exception
                If AxWindowsMediaPlayer3.URL = ListBox12.SelectedItem Then
                    ListBox12.SelectedIndex = "-1"
                    Timer4.Enabled = False
                    Timer13.Enabled = True
                End If
            End Try
        End If
        If Label22.Text = "5" Then
            Try

                Dim CurrentPosition = ListBox14.SelectedIndex
                If AxWindowsMediaPlayer3.playState = WMPLib.WMPPlayState.wmppsStopped Then
                    ListBox14.SelectedIndex = CurrentPosition + 1
                    AxWindowsMediaPlayer3.URL = ListBox14.SelectedItem
                    Timer4.Start()
                Else
                    Timer4.Start()
                End If
                Label21.Text = AxWindowsMediaPlayer3.Ctlcontrols.currentPosition

            Catch ex As Exception
                If AxWindowsMediaPlayer3.URL = ListBox14.SelectedItem Then
                    ListBox14.SelectedIndex = "-1"
                    Timer4.Enabled = False
                    Timer13.Enabled = True
                End If
            End Try
        End If
        If Label22.Text = "6" Then
            Try

                Dim CurrentPosition = ListBox16.SelectedIndex
                If AxWindowsMediaPlayer3.playState = WMPLib.WMPPlayState.wmppsStopped Then
                    ListBox16.SelectedIndex = CurrentPosition + 1
                    AxWindowsMediaPlayer3.URL = ListBox16.SelectedItem
                    Timer4.Start()
                Else
                    Timer4.Start()
                End If
                Label21.Text = AxWindowsMediaPlayer3.Ctlcontrols.currentPosition
            Catch ex As Exception
                If AxWindowsMediaPlayer3.URL = ListBox16.SelectedItem Then
                    ListBox16.SelectedIndex = "-1"
                    Timer4.Enabled = False
                    Timer13.Enabled = True
                End If
            End Try
        End If
        If Label22.Text = "7" Then
            Try

                Dim CurrentPosition = ListBox18.SelectedIndex
                If AxWindowsMediaPlayer3.playState = WMPLib.WMPPlayState.wmppsStopped Then
                    ListBox18.SelectedIndex = CurrentPosition + 1
                    AxWindowsMediaPlayer3.URL = ListBox18.SelectedItem
                    Timer4.Start()
                Else
                    Timer4.Start()
                End If
                Label21.Text = AxWindowsMediaPlayer3.Ctlcontrols.currentPosition

            Catch ex As Exception
                If AxWindowsMediaPlayer3.URL = ListBox18.SelectedItem Then
                    ListBox18.SelectedIndex = "-1"
                    Timer4.Enabled = False
                    Timer13.Enabled = True
                End If
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Starts playback. For the mode in Label22 it selects the first entry of the playlist box and
    ''' of its paired box, loads that first entry, then switches from this timer to Timer4 and
    ''' Timer5. An empty playlist makes the index-0 assignment throw, and this handler ends before
    ''' any overlay is shown.
    ''' </summary>
    Private Sub Timer3_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        If Label22.Text = "1" Then

            ' The playlist box must be selected before the URL line, because the URL is read from
            ' its SelectedItem.
            ListBox1.SelectedIndex = "0"
            ' ListBox2 is the paired box for ListBox1. The other modes pair ListBox7, 9, 11, 13,
            ' 15 and 17 with ListBox8, 10, 12, 14, 16 and 18.
            ListBox2.SelectedIndex = "0"
            AxWindowsMediaPlayer3.URL = ListBox1.SelectedItem
            Timer4.Enabled = True
            Timer5.Enabled = True
            Timer4.Start()
            ' Turning Timer3 off makes the start happen once. If no mode matches, Timer3 stays on
            ' and the overlay code below runs again on every tick.
            Timer3.Enabled = False

        End If
        If Label22.Text = "2" Then

            ListBox8.SelectedIndex = "0"
            ' Selecting ListBox7 here also fills ListBox5 through ListBox7's selection handler.
            ListBox7.SelectedIndex = "0"
            AxWindowsMediaPlayer3.URL = ListBox8.SelectedItem
            Timer4.Enabled = True
            Timer5.Enabled = True
            Timer4.Start()
            Timer3.Enabled = False

        End If
        If Label22.Text = "3" Then

            ListBox10.SelectedIndex = "0"
            ListBox9.SelectedIndex = "0"
            AxWindowsMediaPlayer3.URL = ListBox10.SelectedItem
            Timer4.Enabled = True
            Timer5.Enabled = True
            Timer4.Start()
            Timer3.Enabled = False

        End If
        If Label22.Text = "4" Then

            ListBox12.SelectedIndex = "0"
            ListBox11.SelectedIndex = "0"
            AxWindowsMediaPlayer3.URL = ListBox12.SelectedItem
            Timer4.Enabled = True
            Timer5.Enabled = True
            Timer4.Start()

            Timer3.Enabled = False

        End If
        If Label22.Text = "5" Then

            ListBox14.SelectedIndex = "0"
            ListBox13.SelectedIndex = "0"
            AxWindowsMediaPlayer3.URL = ListBox14.SelectedItem
            Timer4.Enabled = True
            Timer5.Enabled = True
            Timer4.Start()

            Timer3.Enabled = False

        End If
        If Label22.Text = "6" Then

            ListBox16.SelectedIndex = "0"
            ListBox15.SelectedIndex = "0"
            AxWindowsMediaPlayer3.URL = ListBox16.SelectedItem
            Timer4.Enabled = True
            Timer5.Enabled = True
            Timer4.Start()

            Timer3.Enabled = False

        End If
        If Label22.Text = "7" Then


            ListBox18.SelectedIndex = "0"
            ListBox17.SelectedIndex = "0"
            AxWindowsMediaPlayer3.URL = ListBox18.SelectedItem
            Timer4.Enabled = True
            Timer5.Enabled = True
            Timer4.Start()
            Timer3.Enabled = False

        End If

        ' Titleband opens for every mode, and its own Timer6 is switched on here.
        Titleband.Show()
        Titleband.Timer6.Enabled = True

        ' PlayControl's labels work as on/off flags. Each overlay opens only when its label holds
        ' that exact text.
        If PlayControl.Label10.Text = "crawl2" Then
            crawl2.Show()
            crawl2.Timer8.Enabled = True
        End If

        If PlayControl.Label11.Text = "crawl4" Then
            crawl4.Show()
            crawl4.Timer8.Enabled = True
        End If
        If PlayControl.Label9.Text = "spotad1" Then
            spotad1.Show()
        End If
        If PlayControl.Label12.Text = "Scoreboard" Then
            Scoreboard.Show()
        End If


        ' crawl3 mode wins over the settings above: crawl2, crawl4, spotad1 and Scoreboard may have
        ' been shown in this same tick, and they are closed here.
        If PlayControl.Label7.Text = "crawl3" Then
            ' ListBox47's text is converted to a number before 200 is added, so "100" puts the
            ' form's left edge at 300. Text that cannot be converted as a number throws here.
            Left = ListBox47.Text + 200
            Height = 627
            Width = 1093
            crawl3.Show()
            crawl1.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            spotad1.Close()
            Scoreboard.Close()
            crawl3.Timer12.Enabled = True
        Else
            ' Without crawl3 mode, crawl1 is always opened and its Timer8 is switched on, together
            ' with whatever overlays the flags above selected.
            crawl1.Show()
            crawl1.Timer8.Enabled = True
        End If

    End Sub

End Class
