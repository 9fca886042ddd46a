' Saves and restores a song's playback point for this form. Button1 writes three lists to text
' files: ListBox10's items, ListBox11's items, and a one-line list holding Label21's current text.
' Timer6 later loads the ListBox1 item whose index sits in Label25 and stores ListBox12's text as
' a pending position. ResumeSavedPosition seeks to that position once the player reports it is
' playing. Timer6 then starts the timers and the overlay forms chosen by PlayControl's labels,
' while several list boxes mirror their selected text into labels, which is how Label25 follows
' ListBox10.
Imports System.IO

Partial Public Class Songscreen
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents ListBox10 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox11 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox12 As System.Windows.Forms.ListBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ListBox22 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox21 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox20 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox19 As System.Windows.Forms.ListBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Timer8 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Position in seconds, set by Timer6_Tick before a load and read by ResumeSavedPosition once
    ''' playback starts.
    ''' </summary>
    Private _resumePosition As Double

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' ListBox12 is rebuilt to hold just one item, Label21's text, so Ltpos.txt gets a single
        ' line.
        ListBox12.Items.Clear()
        ListBox12.Items.Add(Label21.Text)
        ' The string "0" is implicitly converted to the integer index 0.
        ListBox12.SelectedIndex = "0"



        ' Each loop walks its list by moving SelectedIndex upward from 0 and writing the selected
        ' item. The loop ends only when the index reaches Count, which is out of range and throws,
        ' so the Catch is what closes the file and restores the earlier selection. With 3 items,
        ' indexes 0, 1 and 2 are written and setting 3 throws; an empty list throws at once,
        ' leaving an empty file.
        Dim _i As Integer = -1
        Dim writer As System.IO.StreamWriter
        writer = New System.IO.StreamWriter("D:\channelHD\song prev position\Lfileno.txt")
        Dim _i4 As Integer
        ' Moving ListBox10's selection also fires ListBox10_SelectedIndexChanged, rewriting
        ' Label25; restoring this saved index in the Catch puts Label25 back.
        _i4 = ListBox10.SelectedIndex
        Try
            While _i <> ListBox10.Items.Count
                ListBox10.SelectedIndex = _i + 1
                writer.WriteLine(ListBox10.SelectedItem)
                _i = _i + 1
            End While
        Catch ex As Exception
            writer.Close()
            ListBox10.SelectedIndex = _i4
        End Try


        ' Same walk as above, for ListBox11 into Lfname.txt.
        Dim _i1 As Integer = -1
        Dim writer1 As System.IO.StreamWriter
        writer1 = New System.IO.StreamWriter("D:\channelHD\song prev position\Lfname.txt")
        Dim _i5 As Integer
        _i5 = ListBox11.SelectedIndex
        Try
            While _i1 <> ListBox11.Items.Count

                ListBox11.SelectedIndex = _i1 + 1
                writer1.WriteLine(ListBox11.SelectedItem)
                _i1 = _i1 + 1
            End While
        Catch ex1 As Exception
            writer1.Close()
            ListBox11.SelectedIndex = _i5
        End Try


        ' Same walk again, for the one-item ListBox12 into Ltpos.txt.
        Dim _i2 As Integer = -1
        Dim writer2 As System.IO.StreamWriter
        writer2 = New System.IO.StreamWriter("D:\channelHD\song prev position\Ltpos.txt")
        Dim _i6 As Integer
        _i6 = ListBox12.SelectedIndex
        Try
            While _i2 <> ListBox12.Items.Count
                ListBox12.SelectedIndex = _i2 + 1
                writer2.WriteLine(ListBox12.SelectedItem)
                _i2 = _i2 + 1
            End While
        Catch ex2 As Exception
            writer2.Close()
            ListBox12.SelectedIndex = _i6
        End Try

    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        ' Timer6 disables itself further down, so this body runs once each time it is enabled.
        Timer5.Enabled = True
        ' Label25 holds the text of ListBox10's selected item and is used here, implicitly
        ' converted, as the index into ListBox1.
        ListBox1.SelectedIndex = Label25.Text
        ListBox2.SelectedIndex = "0"
        ' The position is applied once the newly loaded file starts playing. ListBox12's
        ' text is the saved position, in seconds.
        _resumePosition = ListBox12.Text
        ' Removing before adding keeps a single subscription even if this runs again; removing a
        ' handler that is not attached does nothing.
        RemoveHandler AxWindowsMediaPlayer1.PlayStateChange, AddressOf ResumeSavedPosition
        AddHandler AxWindowsMediaPlayer1.PlayStateChange, AddressOf ResumeSavedPosition
        ' Setting URL starts the load; the seek is left to ResumeSavedPosition rather than done
        ' here.
        AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
        ' A save before Timer4's first reading (a break at once, or the item ending at once) writes
        ' the resumed position back, not the label's "date".
        Label21.Text = ListBox12.Text
        Timer4.Enabled = True
        Timer6.Enabled = False
        Timer4.Start()
        Timer19.Enabled = True

        SongTitleband.Show()
        SongTitleband.Timer6.Enabled = True



        ' Each overlay form is shown only when the matching PlayControl label holds that form's
        ' name.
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
            ' ListBox47's text is added to 200 numerically by implicit conversion, so a text of
            ' "100" gives Left = 300.
            Me.Left = CInt(ListBox47.Text + 200)
            Me.Height = 580
            Me.Width = 1080
            crawl3.Show()
            crawl3.TopMost = False
            ' In crawl3 mode the other overlays are closed so that only crawl3 remains; otherwise
            ' crawl1 is shown instead.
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


    Private Sub ResumeSavedPosition(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_PlayStateChangeEvent)
        If e.newState = WMPLib.WMPPlayState.wmppsPlaying Then
            ' The handler detaches itself before seeking, so later state changes, such as a pause
            ' followed by play, do not jump back to the saved point.
            RemoveHandler AxWindowsMediaPlayer1.PlayStateChange, AddressOf ResumeSavedPosition
            AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = _resumePosition
        End If
    End Sub

    Private Sub ListBox19_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox19.SelectedIndexChanged
        ' Each of these selection handlers copies its list's selected text into a paired label.
        Label27.Text = ListBox19.Text
    End Sub

    Private Sub ListBox10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox10.SelectedIndexChanged
        Label25.Text = ListBox10.Text
    End Sub

    Private Sub ListBox22_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox22.SelectedIndexChanged
        Label30.Text = ListBox22.Text
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Copies the typed text into Label2 only when Button2 is clicked, not on every keystroke.
        Label2.Text = TextBox1.Text

    End Sub

    Private Sub ListBox20_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox20.SelectedIndexChanged
        Label28.Text = ListBox20.Text
    End Sub

    Private Sub ListBox21_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox21.SelectedIndexChanged
        Label29.Text = ListBox21.Text
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
