' Runs a media playback screen. On load it fills many list boxes from text files, one line per
' item, and selects each box's first line. Timer3 then starts the player on the first entry of
' ListBox1, and Timer4 polls the player, moving to the next entry each time playback stops.
' Selection changes in ListBox1 and ListBox2 are copied into ListBox10 and ListBox11, which start
' out holding values read from files at load. Timer2 keeps the clock labels current, and Timer3
' enables Timer4, so Timer4 depends on Timer3 having run first.
Imports System.IO
Partial Public Class Songscreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ListBox3 to ListBox9 each hold the lines of one of seven numbered playtime files. Each one
    ''' copies its selected line into one of Label2 to Label8 through its SelectedIndexChanged
    ''' handler.
    ''' </summary>
    Friend WithEvents ListBox9 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox8 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Decides in Timer4 what happens when the end of ListBox1 is passed: checked wraps back to the
    ''' first item, unchecked clears the player URL.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Shows the current minute as two digits and is rewritten on every Timer2 tick.
    ''' </summary>
    Friend WithEvents Label26 As System.Windows.Forms.Label

    ''' <summary>
    ''' Each block opens one text file, adds every line as an item, closes the reader and then
    ''' selects index 0. The string "0" is converted implicitly to the Integer 0. Selecting raises
    ''' SelectedIndexChanged, so Label2 to Label8 already show the first line of their file before
    ''' anyone touches the form.
    ''' </summary>
    Private Sub Songscreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objReader As System.IO.StreamReader
        objReader = New System.IO.StreamReader("D:\channelHD\ViedeoscreenPosition\VscreenPos.txt")
        ' Peek returns -1 only at the end of the stream, and ReadLine consumes the line break, so
        ' a file holding "a", "b" and a trailing newline yields exactly two items.
        Do While objReader.Peek() > -1
            ListBox47.Items.Add(objReader.ReadLine())
        Loop
        objReader.Close()
        ListBox47.SelectedIndex = "0"
        Dim readfloor11 As System.IO.StreamReader
        readfloor11 = New System.IO.StreamReader("D:\channelHD\FilmPlaytime\FilmPlaytime1.txt")
        Do While readfloor11.Peek() > -1
            ListBox3.Items.Add(readfloor11.ReadLine())
        Loop
        readfloor11.Close()
        ListBox3.SelectedIndex = "0"
        Dim readfloor12 As System.IO.StreamReader
        readfloor12 = New System.IO.StreamReader("D:\channelHD\FilmPlaytime\FilmPlaytime2.txt")
        Do While readfloor12.Peek() > -1
            ListBox4.Items.Add(readfloor12.ReadLine())
        Loop
        readfloor12.Close()
        ListBox4.SelectedIndex = "0"
        Dim readfloor13 As System.IO.StreamReader
        readfloor13 = New System.IO.StreamReader("D:\channelHD\FilmPlaytime\FilmPlaytime3.txt")
        Do While readfloor13.Peek() > -1
            ListBox5.Items.Add(readfloor13.ReadLine())
        Loop
        readfloor13.Close()
        ListBox5.SelectedIndex = "0"
        Dim readfloor14 As System.IO.StreamReader
        readfloor14 = New System.IO.StreamReader("D:\channelHD\FilmPlaytime\FilmPlaytime4.txt")
        Do While readfloor14.Peek() > -1
            ListBox6.Items.Add(readfloor14.ReadLine())
        Loop
        readfloor14.Close()
        ListBox6.SelectedIndex = "0"
        Dim readfloor15 As System.IO.StreamReader
        readfloor15 = New System.IO.StreamReader("D:\channelHD\FilmPlaytime\FilmPlaytime5.txt")
        Do While readfloor15.Peek() > -1
            ListBox7.Items.Add(readfloor15.ReadLine())
        Loop
        readfloor15.Close()
        ListBox7.SelectedIndex = "0"

        Dim readfloor16 As System.IO.StreamReader
        readfloor16 = New System.IO.StreamReader("D:\channelHD\FilmPlaytime\FilmPlaytime6.txt")
        Do While readfloor16.Peek() > -1
            ListBox8.Items.Add(readfloor16.ReadLine())
        Loop
        readfloor16.Close()
        ListBox8.SelectedIndex = "0"

        Dim readfloor17 As System.IO.StreamReader
        readfloor17 = New System.IO.StreamReader("D:\channelHD\FilmPlaytime\FilmPlaytime7.txt")
        Do While readfloor17.Peek() > -1
            ListBox9.Items.Add(readfloor17.ReadLine())
        Loop
        readfloor17.Close()
        ListBox9.SelectedIndex = "0"

        'azan
        Dim readfloor172 As System.IO.StreamReader
        readfloor172 = New System.IO.StreamReader("D:\channelHD\Azan\TFojor.txt")
        Do While readfloor172.Peek() > -1
            ListBox39.Items.Add(readfloor172.ReadLine())
        Loop
        readfloor172.Close()
        ListBox39.SelectedIndex = "0"

        Dim readfloor173 As System.IO.StreamReader
        readfloor173 = New System.IO.StreamReader("D:\channelHD\Azan\TJohor.txt")
        Do While readfloor173.Peek() > -1
            ListBox40.Items.Add(readfloor173.ReadLine())
        Loop
        readfloor173.Close()
        ListBox40.SelectedIndex = "0"

        Dim readfloor174 As System.IO.StreamReader
        readfloor174 = New System.IO.StreamReader("D:\channelHD\Azan\Tasor.txt")
        Do While readfloor174.Peek() > -1
            ListBox41.Items.Add(readfloor174.ReadLine())
        Loop
        readfloor174.Close()
        ListBox41.SelectedIndex = "0"

        Dim readfloor175 As System.IO.StreamReader
        readfloor175 = New System.IO.StreamReader("D:\channelHD\Azan\Tmagrib.txt")
        Do While readfloor175.Peek() > -1
            ListBox42.Items.Add(readfloor175.ReadLine())
        Loop
        readfloor175.Close()
        ListBox42.SelectedIndex = "0"

        Dim readfloor176 As System.IO.StreamReader
        readfloor176 = New System.IO.StreamReader("D:\channelHD\Azan\Tesa.txt")
        Do While readfloor176.Peek() > -1
            ListBox43.Items.Add(readfloor176.ReadLine())
        Loop
        readfloor176.Close()
        ListBox43.SelectedIndex = "0"

        Dim readfloor18 As System.IO.StreamReader
        readfloor18 = New System.IO.StreamReader("D:\channelHD\song prev position\Lfileno.txt")
        Do While readfloor18.Peek() > -1
            ListBox10.Items.Add(readfloor18.ReadLine())
        Loop
        readfloor18.Close()
        ' ListBox10 and ListBox11 fall back to a single item "1" when their file is empty, so the
        ' index 0 selection always has an item to land on for these two boxes.
        If ListBox10.Items.Count = 0 Then
            ListBox10.Items.Add("1")
            ListBox10.SelectedIndex = "0"
        Else
            ListBox10.SelectedIndex = "0"
        End If
        Dim readfloor19 As System.IO.StreamReader
        readfloor19 = New System.IO.StreamReader("D:\channelHD\song prev position\Lfname.txt")
        Do While readfloor19.Peek() > -1
            ListBox11.Items.Add(readfloor19.ReadLine())
        Loop
        readfloor19.Close()
        readfloor18.Close()
        If ListBox11.Items.Count = 0 Then
            ListBox11.Items.Add("1")
            ListBox11.SelectedIndex = "0"
        Else
            ListBox11.SelectedIndex = "0"
        End If
        ' ListBox12 is read from a third file in the same folder, but unlike the two above it has
        ' no fallback for an empty file.
        Dim readfloor20 As System.IO.StreamReader
        readfloor20 = New System.IO.StreamReader("D:\channelHD\song prev position\Ltpos.txt")
        Do While readfloor20.Peek() > -1
            ListBox12.Items.Add(readfloor20.ReadLine())
        Loop
        readfloor20.Close()
        ListBox12.SelectedIndex = "0"
        ' The four numbered time files fill ListBox19 to ListBox22 in the same order, time1 into
        ' ListBox19 through time4 into ListBox22.
        Dim vd As System.IO.StreamReader
        vd = New System.IO.StreamReader("D:\channelHD\Videoad\time1.txt")
        Do While vd.Peek() > -1
            ListBox19.Items.Add(vd.ReadLine())
        Loop
        vd.Close()
        ListBox19.SelectedIndex = "0"
        Dim vd1 As System.IO.StreamReader
        vd1 = New System.IO.StreamReader("D:\channelHD\Videoad\time2.txt")
        Do While vd1.Peek() > -1
            ListBox20.Items.Add(vd1.ReadLine())
        Loop
        vd1.Close()
        ListBox20.SelectedIndex = "0"
        Dim vd2 As System.IO.StreamReader
        vd2 = New System.IO.StreamReader("D:\channelHD\Videoad\time3.txt")
        Do While vd2.Peek() > -1
            ListBox21.Items.Add(vd2.ReadLine())
        Loop
        vd2.Close()
        ListBox21.SelectedIndex = "0"
        Dim vd3 As System.IO.StreamReader
        vd3 = New System.IO.StreamReader("D:\channelHD\Videoad\time4.txt")
        Do While vd3.Peek() > -1
            ListBox22.Items.Add(vd3.ReadLine())
        Loop
        vd3.Close()
        ListBox22.SelectedIndex = "0"


    End Sub
    ''' <summary>
    ''' Lowercase "mm" gives minutes (00 to 59), not the month, and "dd" gives the day of the month.
    ''' At 14:07 on the 5th, Label26 shows "07" and Label9 shows "05". Label10 receives TimeOfDay
    ''' through implicit conversion, so its format follows the current culture.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Dim X As String
        X = Now().ToString("mm")
        Label26.Text = X
        Dim Z As String
        Z = Now().ToString("dd")
        Label9.Text = Z
        Label10.Text = TimeOfDay
    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        Label2.Text = ListBox3.Text
    End Sub


    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged
        Label3.Text = ListBox4.Text
    End Sub

    Private Sub ListBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox5.SelectedIndexChanged
        Label4.Text = ListBox5.Text
    End Sub

    Private Sub ListBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox6.SelectedIndexChanged
        Label5.Text = ListBox6.Text
    End Sub

    Private Sub ListBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox7.SelectedIndexChanged
        Label6.Text = ListBox7.Text
    End Sub

    Private Sub ListBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox8.SelectedIndexChanged
        Label7.Text = ListBox8.Text
    End Sub

    Private Sub ListBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox9.SelectedIndexChanged
        Label8.Text = ListBox9.Text
    End Sub

    ''' <summary>
    ''' ListBox10 always ends up with exactly one item: the Integer index of ListBox1's selection.
    ''' Choosing the third entry leaves it holding 2, and clearing the selection stores -1.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        ListBox10.Items.Clear()
        ListBox10.Items.Add(ListBox1.SelectedIndex)
        ListBox10.SelectedIndex = "0"

    End Sub

    ''' <summary>
    ''' ListBox11 keeps only ListBox2's selected text. In this file ListBox2 is selected only in
    ''' Timer3, so this value stays on ListBox2's first entry while Timer4 advances ListBox1.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        ListBox11.Items.Clear()
        ListBox11.Items.Add(ListBox2.Text)
        ListBox11.SelectedIndex = "0"

    End Sub

    ''' <summary>
    ''' This handler runs once, because it disables Timer3, and it starts playback from the top of
    ''' the list. If ListBox1 is empty (the day's playlist has no lines), it stops without playing.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        If ListBox1.Items.Count = 0 Then
            Timer3.Enabled = False
            Exit Sub
        End If
        ' Selecting index 0 on the next line raises the ListBox1 handler, which records 0 in
        ' ListBox10 before the player is given its URL.
        Timer5.Enabled = True
        ListBox1.SelectedIndex = "0"
        ListBox2.SelectedIndex = "0"
        ' SelectedItem is an Object converted implicitly to the String URL, so each line of
        ' ListBox1 is passed to the player as a path or address.
        AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
        Timer3.Enabled = False
        Timer4.Enabled = True
        Timer4.Start()
        ' Timer19 saves the position only from the start of playback, so an instance that never
        ' played leaves the saved position alone.
        Timer19.Enabled = True
        ' Shows two other forms and enables a timer on each, so they start alongside playback.
        SongTitleband.Show()
        SongTitleband.Timer6.Enabled = True
        crawl1.Show()
        crawl1.Timer5.Enabled = True

    End Sub

    ''' <summary>
    ''' Polls the player on every tick. Only the Stopped state moves the list forward; in every
    ''' other state the handler just restarts the timer and refreshes the position label.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try
            Dim i As Integer
            i = ListBox1.SelectedIndex
            If AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                ' When i is the last index, i + 1 equals Items.Count and the setter throws
                ' ArgumentOutOfRangeException, which sends control to the Catch block. For
                ' example, with five items and index 4 stopped, setting index 5 throws.
                ListBox1.SelectedIndex = i + 1
                AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
                Timer4.Start()
            Else
                Timer4.Start()
            End If
            ' currentPosition is the playback position in seconds as a Double, shown as text on
            ' every tick whether or not the track changed.
            Label21.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentPosition
        Catch ex As Exception
            ' When checked, the list repeats by selecting the first item and reloading it.
            ' Otherwise the URL is cleared first and then index 0 is selected, so the selection
            ' resets without loading a file. In both branches ListBox10 ends up recording 0.
            If CheckBox1.Checked Then
                ListBox1.SelectedIndex = "0"
                AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
            Else
                AxWindowsMediaPlayer1.URL = ""
                ListBox1.SelectedIndex = "0"
            End If

        End Try
    End Sub

End Class
