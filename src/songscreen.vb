Imports System.IO
Imports System.Data.OleDb
Partial Public Class Songscreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each line of the chosen day's Playlist1.txt is added here as a string, after any items the
    ''' list already holds. Only the day 6 and day 24 loads also select its first item.
    ''' </summary>
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Each line of the chosen day's songname1.txt is added here. Its items pair with ListBox1 by
    ''' index only while both files have the same number of lines. Neither count is checked, so a
    ''' shorter songname1.txt leaves the last playlist entries with no name at the same index.
    ''' </summary>
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Timer1 drives the retry loop. Its Tick handler keeps running until Label9 holds a day that
    ''' one of the blocks accepts, then turns Timer1 off. Nothing in that handler turns it back on.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Timer3 is started by whichever day block matched, once both lists are loaded. Timer1_Tick
    ''' only ever enables it and never stops it.
    ''' </summary>
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Its Text chooses the day folder. Timer1_Tick accepts two forms: the exact strings "01" to
    ''' "09", and any text that converts to a whole number from 10 to 31.
    ''' </summary>
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' Timer1_Tick does not write to this field. The Me.Name assignment there targets
    ''' PlayControl.Label1, a label reached through PlayControl.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer25 As System.Windows.Forms.Timer
    Friend WithEvents Timer26 As System.Windows.Forms.Timer
    Friend WithEvents Timer27 As System.Windows.Forms.Timer
    Friend WithEvents Timer28 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button25 As System.Windows.Forms.Button

    ''' <summary>
    ''' Runs on each Timer1 tick until one of the day blocks below matches Label9.Text. Only a
    ''' matching block turns Timer1 off, so with no match every step before the first If repeats on
    ''' the next tick. Each block reads DateN\Playlist1.txt into ListBox1 and DateN\songname1.txt
    ''' into ListBox2, where N is the day without a leading zero: "07" reads Date7 and "15" reads
    ''' Date15.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' This runs again on every tick while no day matches, not just once.
        schedulescreen.Close()
        ' ListBox47.Text is converted to an Integer for the left edge, so it must hold numeric
        ' text such as "1920". Other text throws InvalidCastException and ends the tick before any
        ' file is read.
        Me.Left = ListBox47.Text
        ' Me.Name is the form's Name property, not its caption Text.
        PlayControl.Label1.Text = Me.Name
        ' Timer12 is started before any file is opened, so it is already running if an open below
        ' throws.
        Timer12.Enabled = True
        ' Days 1 to 9 are compared as strings, so Label9.Text must be the two-digit form "01" to
        ' "09". A bare "1" matches nothing here and fails every numeric block later, which leaves
        ' Timer1 running.
        If Label9.Text = "01" Then
            ' Turning Timer1 off inside its own Tick does not end the current run. Every If test
            ' below still runs on this tick; the change only prevents later ticks.
            Timer1.Enabled = False
            ' A missing folder or file makes this constructor throw before Timer3 is started.
            ' Timer1 is already off, so the block does not run again and double the entries.
            Dim w As New StreamReader("D:\channelHD\Songlist\Date1\Playlist1.txt")
            ' Peek returns -1 once the stream is exhausted, so an empty file adds no items.
            Do While w.Peek > -1
                ' ReadLine returns the line without its line break. A blank line in the file
                ' therefore becomes an empty-string item that still takes an index, which keeps it
                ' aligned with the matching line of songname1.txt.
                ListBox1.Items.Add(w.ReadLine)
            Loop
            ' The playlist file is closed before songname1.txt is opened, so the two files are
            ' never open at the same time.
            w.Close()
            ' Both lists are filled in file line order, so line k of Playlist1.txt and line k of
            ' songname1.txt land at index k-1 of their lists.
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date1\songname1.txt")
            ' Peek is checked before each ReadLine. A last line with no trailing line break is
            ' still read, and a trailing line break at the end of the file does not add an extra
            ' empty item. For example, "a\nb\n" gives two items, "a" and "b".
            Do While sr.Peek > -1
                ' StreamReader(path) decodes the file as UTF-8 unless it begins with a byte order
                ' mark for another Unicode encoding. Song names saved in a legacy code page
                ' without such a mark are also read as UTF-8, which changes their non-ASCII
                ' characters.
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            ' Both files are released before Timer3 is started. Code driven by Timer3 therefore
            ' never finds either file still held open by this block.
            sr.Close()
            ' Each block starts Timer3 only after both of its lists are filled.
            Timer3.Enabled = True
            ' Items are appended without clearing either list, so Timer1 must stay off after a
            ' load. Another pass through the same block would double every entry.
            Timer1.Enabled = False
        End If
        ' Each day is a separate If, not an ElseIf, so all 31 tests run on every tick. At most one
        ' block can match, because the string tests accept only "01" to "09" and the numeric tests
        ' accept only 10 to 31, and these sets do not overlap.
        If Label9.Text = "02" Then
            Timer1.Enabled = False
            ' Each day block differs from the others only in the DateN folder of its two paths,
            ' plus the selection step in days 6 and 24. A change to the load steps has to be
            ' repeated in every block, or days will behave differently.
            Dim w As New StreamReader("D:\channelHD\Songlist\Date2\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date2\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            ' Enabling Timer3 does not run its Tick handler immediately. Windows Forms timers
            ' raise Tick through the message loop, so the first Timer3 tick comes at least one
            ' interval later, after this handler has returned.
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        If Label9.Text = "03" Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date3\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date3\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        If Label9.Text = "04" Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date4\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date4\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        If Label9.Text = "05" Then
            Timer1.Enabled = False
            ' The paths are absolute, so the process working directory has no effect. The DateN
            ' folder for the matched day must exist under D:\channelHD\Songlist on the machine
            ' running the form.
            Dim w As New StreamReader("D:\channelHD\Songlist\Date5\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date5\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        If Label9.Text = "06" Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date6\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            ' "0" is converted to index 0, selecting the first playlist entry. An empty
            ' Playlist1.txt leaves nothing selected. Only the day 6 and day
            ' 24 blocks make this selection.
            If ListBox1.Items.Count > 0 Then
                ' Setting SelectedIndex raises ListBox1's SelectedIndexChanged event when the
                ' index changes. Here that happens before songname1.txt is read, so any handler of
                ' that event sees ListBox2 before this day's names are added. Moving the selection
                ' after the second read changes what such a handler sees.
                ListBox1.SelectedIndex = "0"
            End If
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date6\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        If Label9.Text = "07" Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date7\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date7\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        If Label9.Text = "08" Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date8\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date8\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        If Label9.Text = "09" Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date9\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date9\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        ' From 10 onward the comparison is numeric. Label9.Text is converted to Double, so "10"
        ' and "10.0" both match. Text that is not a number throws InvalidCastException at this
        ' first numeric comparison. "01" to "09" convert to 1 to 9 and pass through every numeric
        ' block without matching.
        If Label9.Text = 10 Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date10\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date10\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        ' Each numeric test converts Label9.Text again. A tick with no match therefore performs 22
        ' separate conversions, one for each of days 10 to 31.
        If Label9.Text = 11 Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date11\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date11\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        ' A fractional value such as "12.5" converts without error but equals no block value. It
        ' matches nothing, and Timer1 keeps ticking.
        If Label9.Text = 12 Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date12\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date12\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        If Label9.Text = 13 Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date13\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date13\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        If Label9.Text = 14 Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date14\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date14\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        If Label9.Text = 15 Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date15\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date15\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        If Label9.Text = 16 Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date16\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date16\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        If Label9.Text = 17 Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date17\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date17\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        If Label9.Text = 18 Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date18\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date18\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        If Label9.Text = 19 Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date19\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date19\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        If Label9.Text = 20 Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date20\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date20\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        If Label9.Text = 21 Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date21\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date21\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        If Label9.Text = 22 Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date22\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date22\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        If Label9.Text = 23 Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date23\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date23\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        If Label9.Text = 24 Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date24\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            ' As in the day 6 block, this selects the first entry and skips it if the playlist file
            ' was empty.
            If ListBox1.Items.Count > 0 Then
                ListBox1.SelectedIndex = "0"
            End If
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date24\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        ' Unlike the day 24 block just above, this block makes no selection. After a day 25 load,
        ' ListBox1 has whatever selection it already had, and none is set here.
        If Label9.Text = 25 Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date25\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()

            Dim sr As New StreamReader("D:\channelHD\Songlist\Date25\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        If Label9.Text = 26 Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date26\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date26\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        If Label9.Text = 27 Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date27\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date27\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        If Label9.Text = 28 Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date28\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date28\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        ' The blocks never consult the month or year. Date29, Date30 and Date31 are read whenever
        ' Label9 holds 29, 30 or 31, whatever the current month.
        If Label9.Text = 29 Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date29\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date29\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        If Label9.Text = 30 Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date30\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date30\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
        ' This is the last test. A value outside every range, such as "0", "32" or "-5", passes
        ' through all 31 tests without a match. Timer1 stays on, and the next tick repeats the
        ' steps before the first If.
        If Label9.Text = 31 Then
            Timer1.Enabled = False
            Dim w As New StreamReader("D:\channelHD\Songlist\Date31\Playlist1.txt")
            Do While w.Peek > -1
                ListBox1.Items.Add(w.ReadLine)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date31\songname1.txt")
            Do While sr.Peek > -1
                ListBox2.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If

    End Sub

End Class
