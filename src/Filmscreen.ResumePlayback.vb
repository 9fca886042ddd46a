' Starts playback of a chosen media item in the embedded Windows Media Player at a saved position,
' then brings up companion overlay forms. The selection handlers keep three single-item list boxes
' as shared state: ListBox3 holds the group number (4 to 7 here), ListBox4 the item's index
' (copied on into Label25), and ListBox5 a text from a paired list. Timer6's tick reads that
' state, selects the item in the group's list, arms a one-shot resume handler and sets the URL. It
' then hands off to Timer4 and Timer5 and disables itself. ArmResume must run before the URL is
' set so the seek hooks the coming Playing state.
Partial Public Class Filmscreen
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As Windows.Forms.TextBox

    Private Sub ListBox2_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        ' Clearing first keeps ListBox5 at exactly one entry, so index 0 below always refers to
        ' the text just copied.
        ListBox5.Items.Clear()
        ListBox5.Items.Add(ListBox2.Text)
        ' The string "0" is converted implicitly to the integer 0; selecting the item raises
        ' ListBox5's own SelectedIndexChanged.
        ListBox5.SelectedIndex = "0"
    End Sub

    ''' <summary>
    ''' Records group 4 and the chosen row; the sibling handlers below do the same for groups 5, 6
    ''' and 7, differing only in the group digit and source list.
    ''' </summary>
    Private Sub ListBox12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox12.SelectedIndexChanged
        ListBox3.Items.Clear()
        ListBox3.Items.Add("4")
        ListBox3.SelectedIndex = "0"

        ListBox4.Items.Clear()
        ListBox4.Items.Add(ListBox12.SelectedIndex)
        ' Selecting the new entry fires ListBox4_SelectedIndexChanged, which copies it into
        ' Label25; for example picking the third row stores "2", which the tick later uses to
        ' reselect that same row.
        ListBox4.SelectedIndex = "0"
    End Sub

    Private Sub ListBox14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox14.SelectedIndexChanged
        ListBox3.Items.Clear()
        ListBox3.Items.Add("5")
        ListBox3.SelectedIndex = "0"

        ListBox4.Items.Clear()
        ListBox4.Items.Add(ListBox14.SelectedIndex)
        ListBox4.SelectedIndex = "0"
    End Sub

    Private Sub ListBox16_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox16.SelectedIndexChanged
        ListBox3.Items.Clear()
        ListBox3.Items.Add("6")
        ListBox3.SelectedIndex = "0"

        ListBox4.Items.Clear()
        ListBox4.Items.Add(ListBox16.SelectedIndex)
        ListBox4.SelectedIndex = "0"
    End Sub
    Private Sub ListBox18_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox18.SelectedIndexChanged
        ListBox3.Items.Clear()
        ListBox3.Items.Add("7")
        ListBox3.SelectedIndex = "0"

        ListBox4.Items.Clear()
        ListBox4.Items.Add(ListBox18.SelectedIndex)
        ListBox4.SelectedIndex = "0"
    End Sub

    Private Sub ListBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox9.SelectedIndexChanged
        ListBox5.Items.Clear()
        ListBox5.Items.Add(ListBox9.Text)
        ListBox5.SelectedIndex = "0"
    End Sub

    Private Sub ListBox11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox11.SelectedIndexChanged
        ListBox5.Items.Clear()
        ListBox5.Items.Add(ListBox11.Text)
        ListBox5.SelectedIndex = "0"
    End Sub

    Private Sub ListBox13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox13.SelectedIndexChanged
        ListBox5.Items.Clear()
        ListBox5.Items.Add(ListBox13.Text)
        ListBox5.SelectedIndex = "0"
    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListBox15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox15.SelectedIndexChanged
        ListBox5.Items.Clear()
        ListBox5.Items.Add(ListBox15.Text)
        ListBox5.SelectedIndex = "0"
    End Sub
    Private Sub ListBox17_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox17.SelectedIndexChanged
        ListBox5.Items.Clear()
        ListBox5.Items.Add(ListBox17.Text)
        ListBox5.SelectedIndex = "0"
    End Sub

    ''' <summary>
    ''' Seconds to seek to, written by ArmResume and read once by ResumeSavedPosition.
    ''' </summary>
    Private _resumePosition As Double

    Private Sub ArmResume()
        ' ListBox6.Text is converted implicitly to Double, so it must hold a number.
        _resumePosition = ListBox6.Text
        ' Removing before adding leaves exactly one subscription even if ArmResume runs several
        ' times before playback starts, so the seek is not applied twice.
        RemoveHandler AxWindowsMediaPlayer3.PlayStateChange, AddressOf ResumeSavedPosition
        AddHandler AxWindowsMediaPlayer3.PlayStateChange, AddressOf ResumeSavedPosition
    End Sub

    Private Sub ResumeSavedPosition(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_PlayStateChangeEvent)
        If e.newState = WMPLib.WMPPlayState.wmppsPlaying Then
            ' Unhooking first makes the seek one-shot; later Playing transitions, such as after a
            ' pause, keep their position instead of jumping back.
            RemoveHandler AxWindowsMediaPlayer3.PlayStateChange, AddressOf ResumeSavedPosition
            AxWindowsMediaPlayer3.Ctlcontrols.currentPosition = _resumePosition
        End If
    End Sub

    ''' <summary>
    ''' Checks run in order 1 to 7 and each matching branch disables Timer6; if ListBox3 holds none
    ''' of these digits, the timer stays enabled and the overlay section below repeats on every
    ''' tick.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick

        If ListBox3.Text = "1" Then


            Label22.Text = "1"
            ' Label25 text such as "2" becomes index 2; this selection is what supplies
            ' SelectedItem as the URL below.
            ListBox1.SelectedIndex = Label25.Text

            ' Selecting the first row of the paired list fires its handler, refreshing ListBox5
            ' with that row's text.
            ListBox2.SelectedIndex = "0"
            ' The stored position in ListBox6, in seconds (for example "90" resumes at 1:30), is
            ' applied once the new item plays.
            ArmResume()
            AxWindowsMediaPlayer3.URL = ListBox1.SelectedItem

            Timer4.Enabled = True
            Timer5.Enabled = True
            Timer4.Start()
            Timer6.Enabled = False

        End If
        If ListBox3.Text = "2" Then


            Label22.Text = "2"
            ListBox8.SelectedIndex = Label25.Text
            ListBox7.SelectedIndex = "0"
            ArmResume()
            AxWindowsMediaPlayer3.URL = ListBox8.SelectedItem

            Timer4.Enabled = True
            Timer5.Enabled = True
            Timer4.Start()
            Timer6.Enabled = False

        End If
        If ListBox3.Text = "3" Then


            Label22.Text = "3"
            ListBox10.SelectedIndex = Label25.Text
            ListBox9.SelectedIndex = "0"
            ArmResume()
            AxWindowsMediaPlayer3.URL = ListBox10.SelectedItem

            Timer4.Enabled = True
            Timer5.Enabled = True
            Timer4.Start()
            Timer6.Enabled = False

        End If
        If ListBox3.Text = "4" Then


            Label22.Text = "4"
            ' Setting the index re-fires ListBox12_SelectedIndexChanged, which rewrites ListBox3
            ' as "4" and ListBox4 with the same index, so the state stays as it was and the later
            ' checks for 5 to 7 do not match.
            ListBox12.SelectedIndex = Label25.Text
            ListBox11.SelectedIndex = "0"
            ArmResume()
            AxWindowsMediaPlayer3.URL = ListBox12.SelectedItem

            Timer4.Enabled = True
            Timer5.Enabled = True
            Timer4.Start()
            Timer6.Enabled = False

        End If
        If ListBox3.Text = "5" Then


            Label22.Text = "5"
            ListBox14.SelectedIndex = Label25.Text
            ListBox13.SelectedIndex = "0"
            ArmResume()
            AxWindowsMediaPlayer3.URL = ListBox14.SelectedItem

            Timer4.Enabled = True
            Timer5.Enabled = True
            Timer4.Start()
            Timer6.Enabled = False

        End If
        If ListBox3.Text = "6" Then


            Label22.Text = "6"
            ListBox16.SelectedIndex = Label25.Text
            ListBox15.SelectedIndex = "0"
            ArmResume()
            AxWindowsMediaPlayer3.URL = ListBox16.SelectedItem

            Timer4.Enabled = True
            Timer5.Enabled = True
            Timer4.Start()
            Timer6.Enabled = False

        End If
        If ListBox3.Text = "7" Then


            Label22.Text = "7"
            ListBox18.SelectedIndex = Label25.Text
            ListBox17.SelectedIndex = "0"
            ArmResume()
            AxWindowsMediaPlayer3.URL = ListBox18.SelectedItem

            Timer4.Enabled = True
            Timer5.Enabled = True
            Timer4.Start()
            Timer6.Enabled = False

        End If
        ' Overlays are shown whether or not a branch above matched; each PlayControl label acts as
        ' a switch that is on when it holds the overlay's name.
        Titleband.Show()
        Titleband.Timer6.Enabled = True

        If PlayControl.Label10.Text = "crawl2" Then
            crawl2.Show()
            crawl2.Timer8.Enabled = True

        End If
        If PlayControl.Label11.Text = "crawl4" Then
            crawl4.Show()
            crawl4.Timer8.Enabled = True

        End If
        If PlayControl.Label8.Text = "clockDigital" Then
            clockDigital.Show()

        End If
        If PlayControl.Label9.Text = "spotad1" Then
            spotad1.Show()

        End If
        If PlayControl.Label23.Text = "spotad2" Then
            spotad2.Show()

        End If
        If PlayControl.Label12.Text = "Scoreboard" Then
            Scoreboard.Show()

        End If
        If PlayControl.Label7.Text = "crawl3" Then
            ' The string operand is converted to a number, so "100" gives a left edge of 300.
            Me.Left = ListBox47.Text + 200

            Me.Height = 627
            Me.Width = 1093
            crawl3.Show()
            ' In crawl3 mode the form is resized and the listed overlays are closed so crawl3 runs
            ' alone; otherwise crawl1 is used.
            crawl1.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            spotad1.Close()
            Scoreboard.Close()
            crawl3.Timer12.Enabled = True
        Else
            crawl1.Show()

            crawl1.Timer8.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Manual counterpart of the tick for group 1 only; it stops Timer3 rather than Timer6 and
    ''' leaves Timer5 unchanged.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If ListBox3.Text = "1" Then
            Label22.Text = "1"
            ListBox1.SelectedIndex = Label25.Text
            ListBox2.SelectedIndex = "0"
            ArmResume()
            AxWindowsMediaPlayer3.URL = ListBox1.SelectedItem

            Timer3.Enabled = False
            Timer4.Enabled = True
            Timer4.Start()
        End If

    End Sub

    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged
        ' Keeps Label25 in step with the stored index that the tick and Button3 convert back into
        ' a selection.
        Label25.Text = ListBox4.Text
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Label27.Text = TextBox1.Text
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
    End Sub
End Class
