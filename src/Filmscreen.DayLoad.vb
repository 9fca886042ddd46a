' Fills fourteen list boxes from a day's playlist and film-name text files, driven by Timer2. On
' each tick the handler sets the form's horizontal position from ListBox47, writes the form's Name
' into PlayControl.Label1 and starts Timer12. It then compares Label10 with the codes "01" to
' "31"; a match reads seven Playlist/filmname file pairs from that day's DateN folder, appending
' each line to a fixed box. After the last file is read, Timer2 stays off and Timer3 is started,
' which hands control to the next stage. If Label10 matches no code, no file is read, Timer2 keeps
' ticking and only the first three steps repeat.
Imports System.Math
Imports System.IO
Imports System.Data.OleDb
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.AxHost
Partial Public Class Filmscreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the UI thread each time Timer2 fires. A tick does three fixed steps and then at most
    ''' one day block. Every block tests Label10 against a different two-digit string, and nothing
    ''' inside a block changes Label10, so no second block can match on the same tick.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' ListBox47.Text is converted implicitly to an Integer and used as the form's screen x
        ' position. Text that is not numeric throws here, before any other step of the tick runs.
        ' A fractional value rounds to the nearest even integer, so "2.5" gives 2 and "3.5" gives
        ' 4. While no day code matches, this runs again on every tick, so a new selection in
        ' ListBox47 moves the form on the next tick.
        Me.Left = ListBox47.Text
        ' Copies this form's Name into PlayControl's Label1 on every tick, including the ticks
        ' that wait for a matching day code, so that label is refreshed even when no files are
        ' loaded.
        PlayControl.Label1.Text = Me.Name
        ' Timer12 is switched on before the day check. It is therefore enabled whether or not any
        ' files get loaded on this tick, and nothing in this handler turns it off again.
        Timer12.Enabled = True

        ' Label10 is compared as plain text, so only the exact two-character string "01" selects
        ' this block. Values such as "1", " 01" or "32" match none of the 31 checks: nothing is
        ' read, Timer2 stays enabled, and the three steps above repeat on each tick until Label10
        ' holds one of "01" through "31".
        If Label10.Text = "01" Then
            ' Timer2 is stopped before any file is opened, which decides what happens when a read
            ' fails. The exception leaves the handler with Timer2 already off and without reaching
            ' the Timer3 line. Loading therefore stops at the failing file, and the next stage is
            ' not started.
            Timer2.Enabled = False
            ' The folder suffix drops the leading zero of the label: "01" reads Date1, while "10"
            ' reads Date10. A missing file or folder makes this constructor throw. Any boxes
            ' already filled earlier in this block keep their items. Timer2 is already off, so the
            ' block does not run again and add those lines a second time.
            ' With only a path, StreamReader detects the encoding from a byte order mark and
            ' otherwise reads UTF-8.
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date1\Playlist1.txt")

            ' Peek returns -1 only at the end of the stream. An empty Playlist1 therefore adds no
            ' items, and a final line break does not produce an extra empty item after the last
            ' line. Every one of the fourteen reads in each block uses this same loop shape.
            While (reader.Peek() > -1)
                ' ReadLine drops the line break, so each item is the bare text of one line. A
                ' blank line between entries is still added as its own item, which keeps every
                ' later line at the same offset from the start of the file. Items go after
                ' whatever ListBox1 already holds, since nothing here clears it.
                ListBox1.Items.Add(reader.ReadLine())

            End While
            ' Each reader is closed before the next one is opened, so only one of the day's
            ' fourteen files is open at any moment.
            reader.Close()
            ' Each pair is read playlist first, then film names. If both boxes are empty
            ' beforehand, line k of Playlist1 ends up at index k-1 of ListBox1 and line k of
            ' filmname1 at index k-1 of ListBox2. If the boxes held unequal counts, those indices
            ' no longer line up.
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date1\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            ' From the second pair on, the box numbers follow a pattern: PlaylistN goes to
            ' ListBox(2N+4) and filmnameN to ListBox(2N+3). For N = 2 that is ListBox8 here and
            ' ListBox7 next; for N = 7 it is ListBox18 and ListBox17. The first pair, ListBox1 and
            ' ListBox2, does not follow the pattern.
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date1\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            ' filmname2 fills ListBox7, the lower-numbered box of its pair, while filmname1 went
            ' to the higher-numbered ListBox2. The order between playlist box and name box
            ' therefore flips after the first pair.
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date1\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            ' Playlist3 goes to ListBox10 (2·3+4 = 10). If this constructor throws, ListBox1, 2, 8
            ' and 7 already hold this day's lines, ListBox10 and the later boxes receive nothing,
            ' and Timer3 is not started.
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date1\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            ' filmname3 goes to ListBox9 (2·3+3 = 9). Each file's loop runs to its end before the
            ' next file is opened, so a long file here delays every box filled after it.
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date1\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            ' Playlist4 goes to ListBox12. All reading happens inside this one Tick call on the UI
            ' thread, so the form does not repaint or respond to input until every file of the day
            ' has been read.
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date1\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            ' filmname4 goes to ListBox11. Lines are not checked for duplicates, so a name that
            ' appears twice in the file appears twice in the box.
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date1\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            ' Playlist5 goes to ListBox14 (2·5+4 = 14). By the time this file opens, eight of the
            ' day's fourteen files are already read and closed.
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date1\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            ' filmname5 goes to ListBox13, the name box that pairs with ListBox14.
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date1\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            ' Playlist6 goes to ListBox16 (2·6+4 = 16). The lines keep the file's order, because
            ' each one is appended at the end of the box.
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date1\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            ' filmname6 goes to ListBox15 (2·6+3 = 15), read only after all of Playlist6 is in
            ' ListBox16.
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date1\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            ' Playlist7 goes to ListBox18 (2·7+4 = 18), the highest-numbered box this handler
            ' fills.
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date1\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            ' filmname7 goes to ListBox17 and is the fourteenth and last file of the day.
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date1\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 is started only after all fourteen files are read and closed, so whatever
            ' Timer3 does next finds every box of the day filled. An exception on any file skips
            ' this line.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If


        ' A Label10 value of "02" selects the Date2 folder. The block matches the "01" block
        ' except for the folder: the same seven Playlist/filmname pairs, read in the same order
        ' into the same fourteen boxes. Any change to the box layout therefore has to be made in
        ' all 31 blocks alike.
        If Label10.Text = "02" Then
            ' With Timer2 turned off before the first file is opened, a missing Date2 file raises
            ' its exception while Timer2 is already stopped. The next stage is never started, and
            ' no later Timer2 tick tries the same folder again.
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date2\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date2\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date2\Playlist2.txt")

            ' Reads Playlist2 of Date2 into ListBox8. The loop stops at the first Peek of -1, so
            ' ReadLine is never called past the end of the file.
            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date2\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date2\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date2\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date2\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date2\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date2\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date2\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date2\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date2\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date2\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date2\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' This line is reached only after every Date2 reader has been closed. If a file failed
            ' to open, the exception left the handler earlier: Timer3 stays off, the boxes filled
            ' before the failing file keep their new lines, and the boxes after it get none.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If

        ' "03" reads from Date3. The tests are separate If statements, so a tick that matches here
        ' still evaluates the 28 tests after this block. All of them fail, because the block
        ' leaves Label10 as "03".
        If Label10.Text = "03" Then
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date3\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date3\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            ' Playlist2 of Date3 goes to ListBox8, and on the next reader filmname2 goes to
            ' ListBox7. With N = 2 the pattern gives 2·2+4 = 8 and 2·2+3 = 7.
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date3\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date3\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date3\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date3\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date3\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date3\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date3\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date3\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date3\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            ' filmname6 of Date3 fills ListBox15, the name box paired with Playlist6 in ListBox16.
            ' An empty filmname6 adds nothing even though ListBox16 may already have lines, which
            ' leaves the pair with unequal counts.
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date3\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date3\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date3\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' After this line and the next, the tick ends with Timer2 off and Timer3 on, whatever
            ' state Timer3 had before the tick.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If

        ' "04" selects Date4, which must contain all fourteen files. If Playlist1 is present but
        ' filmname1 is missing, ListBox1 receives the Date4 playlist, then the filmname1
        ' constructor throws, and ListBox2 and the twelve later boxes get no Date4 lines.
        If Label10.Text = "04" Then
            Timer2.Enabled = False
            ' Playlist1 is the first file opened for Date4. If it is missing, no box receives
            ' anything from this day, and the only lasting effects of the tick are Timer2 stopped,
            ' Timer12 started and the form moved.
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date4\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date4\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date4\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date4\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date4\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            ' An empty filmname3 in Date4 adds nothing to ListBox9, while ListBox10 has already
            ' taken Playlist3's lines. The two boxes of the third pair can therefore differ in
            ' length.
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date4\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date4\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date4\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date4\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date4\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date4\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date4\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date4\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date4\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 comes on only once all of Date4 has loaded. The two steps after the last file
            ' are the only ones that start the next stage.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If

        ' "05" selects Date5. The whole block runs inside a single Tick call on the UI thread, so
        ' the window neither repaints nor accepts input until the fourteenth Date5 file is closed.
        ' The total size of the files sets how long that pause lasts.
        If Label10.Text = "05" Then
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date5\Playlist1.txt")

            While (reader.Peek() > -1)
                ' Each Add appends one string to ListBox1's items. A line repeated in Playlist1
                ' becomes a second, separate item, since the box does not filter duplicates.
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date5\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date5\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date5\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date5\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date5\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date5\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date5\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            ' Playlist5 of Date5 goes to ListBox14 (2·5+4 = 14). Its partner filmname5 goes to
            ' ListBox13 in the following reader.
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date5\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date5\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date5\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date5\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date5\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date5\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' The hand-off to Timer3 comes last, so every Date5 box is filled before Timer3 can
            ' tick.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "06" maps to Date6. This block and the one before differ only in the folder digit of
        ' each of the fourteen paths.
        If Label10.Text = "06" Then
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date6\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            ' filmname1 of Date6 goes to ListBox2. Line k of it sits at the same index as line k
            ' of Playlist1 in ListBox1 only if both boxes held the same number of items before
            ' this tick.
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date6\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date6\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date6\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date6\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date6\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date6\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date6\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date6\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date6\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date6\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date6\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            ' Playlist7 of Date6 goes to ListBox18 (2·7+4 = 18). Once it and filmname7 are read,
            ' all seven pairs are in place.
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date6\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date6\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 is switched on only at the end of a day block. It is started at most once per
            ' tick, and never on a tick where Label10 matched nothing.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "07" reads Date7. The test is an ordinary string equality, so the code must be exactly
        ' two digit characters with nothing around them; a trailing space in Label10 fails every
        ' test.
        If Label10.Text = "07" Then
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date7\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date7\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date7\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date7\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            ' Playlist3 of Date7 is opened only after Playlist1, filmname1, Playlist2 and
            ' filmname2 are fully read and closed. A failure here keeps those four boxes' new
            ' lines and leaves the ten later boxes unchanged.
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date7\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date7\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date7\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date7\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date7\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date7\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date7\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date7\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date7\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            ' filmname7 is the fourteenth and last Date7 file and is read into ListBox17. When it
            ' closes, the block goes straight on to starting Timer3.
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date7\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "08" selects Date8. Reaching this test means the seven earlier tests failed on the same
        ' tick. Nothing is stored between ticks, so every tick repeats all 31 comparisons.
        If Label10.Text = "08" Then
            ' Timer2 is stopped before Date8 is touched. A file error here therefore does not
            ' repeat on later ticks, because Timer2 fires again only if something turns it back
            ' on.
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date8\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date8\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date8\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date8\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date8\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date8\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date8\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date8\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            ' Playlist5 of Date8 goes into ListBox14. Blank lines become items too, so the number
            ' of items added equals the number of lines in the file, not the number of non-empty
            ' ones.
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date8\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date8\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date8\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date8\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date8\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date8\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 starts with the fourteen boxes holding the Date8 lines, appended after
            ' anything they held before the tick.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "09" reads Date9, the last folder whose number has a single digit. For the codes "01" to
        ' "09" the folder name uses the second character only.
        If Label10.Text = "09" Then
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date9\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            ' Close runs only when the loop above finishes normally. The file is then released
            ' before filmname1 is opened on the next line.
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date9\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date9\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date9\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date9\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date9\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date9\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            ' filmname4 of Date9 goes into ListBox11, paired with Playlist4 in ListBox12 (2·4+3 =
            ' 11, 2·4+4 = 12).
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date9\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date9\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date9\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date9\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date9\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date9\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date9\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 is enabled only here for "09", after filmname7 of Date9 has been closed.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "10" selects Date10. From here up to "31", the folder suffix is Label10 exactly as
        ' written; for example, "25" reads Date25.
        If Label10.Text = "10" Then
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date10\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date10\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            ' Playlist2 of Date10 goes to ListBox8. Every line is added before filmname2 is
            ' opened, so ListBox8 is complete before ListBox7 starts to fill.
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date10\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date10\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date10\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date10\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date10\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date10\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date10\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date10\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date10\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            ' filmname6 of Date10 goes to ListBox15, one below Playlist6's ListBox16, matching
            ' 2·6+3 = 15.
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date10\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date10\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date10\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Starting Timer3 is the last effect of a successful Date10 load. A tick that throws
            ' anywhere above leaves Timer3 as it was before the tick.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "11" reads Date11. There is no range check: a Label10 of "00" or "99" passes every If
        ' without a match, nothing is loaded, and Timer2 stays on.
        If Label10.Text = "11" Then
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date11\Playlist1.txt")

            ' Peek is tested before each ReadLine, so ReadLine is never called at the end of the
            ' file. At end of file it would return Nothing, and adding Nothing to the list box
            ' would throw.
            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date11\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date11\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date11\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date11\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date11\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date11\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date11\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            ' Playlist5 of Date11 goes into ListBox14. The fifth pair starts only after the first
            ' four pairs of Date11 are complete.
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date11\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date11\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date11\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date11\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date11\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date11\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' After this point the remaining twenty tests run but cannot match, so Timer3 stays in
            ' the state set here.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "12" selects Date12. Nothing is checked before the files are opened, so a missing folder
        ' shows up only when the first StreamReader constructor throws.
        If Label10.Text = "12" Then
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date12\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date12\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date12\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date12\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date12\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            ' filmname3 of Date12 goes into ListBox9, read after Playlist3 has gone into
            ' ListBox10, since each pair is read playlist first.
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date12\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date12\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date12\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date12\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date12\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            ' Playlist6 of Date12 goes to ListBox16 (2·6+4 = 16). A file with one line and no
            ' final line break still adds exactly one item.
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date12\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date12\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date12\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date12\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 comes on once filmname7 of Date12 has been closed.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "13" reads Date13. The files are found by fixed absolute paths, so the program's working
        ' directory has no effect on which files are read.
        If Label10.Text = "13" Then
            Timer2.Enabled = False
            ' Playlist1 into ListBox1 is the first Date13 read. Each file gets its own reader
            ' variable inside this If block, and each reader is closed before the next is created.
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date13\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date13\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date13\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date13\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date13\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date13\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date13\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date13\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            ' Playlist5 of Date13 goes to ListBox14. By the time it opens, ListBox1, 2, 8, 7, 10,
            ' 9, 12 and 11 already hold this day's lines.
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date13\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date13\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date13\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date13\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date13\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date13\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 follows the last Date13 file. Because of the earlier Timer2 stop, the tick
            ' ends with only Timer3 and Timer12 left running from this handler.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "14" selects Date14. Only one block can run per tick, so a single tick opens at most
        ' fourteen files.
        If Label10.Text = "14" Then
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date14\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            ' filmname1 of Date14 goes into ListBox2. The first pair is the only one whose
            ' playlist box has the lower number.
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date14\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date14\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date14\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date14\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date14\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            ' Playlist4 of Date14 goes to ListBox12: with N = 4 the pattern gives 2·4+4 = 12, and
            ' filmname4 then goes to ListBox11.
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date14\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date14\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date14\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date14\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date14\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date14\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date14\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date14\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 is enabled after the Date14 pairs are loaded.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "15" reads Date15. Every day folder uses the same fourteen file names, Playlist1 to
        ' Playlist7 and filmname1 to filmname7, and a folder missing any of them stops the load at
        ' that file.
        If Label10.Text = "15" Then
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date15\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date15\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date15\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            ' filmname2 of Date15 goes into ListBox7. If filmname2 is missing, ListBox1, ListBox2
            ' and ListBox8 keep their new Date15 lines, ListBox7 and the boxes after it get none,
            ' and Timer3 stays off.
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date15\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date15\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date15\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date15\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date15\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date15\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date15\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date15\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            ' filmname6 goes into ListBox15, and two readers later filmname7 goes into ListBox17.
            ' The name boxes of pairs 2 to 7 are the odd numbers 7 to 17.
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date15\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date15\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date15\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 is started for Date15 only after all seven pairs are in their boxes.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "16" selects Date16. Label10 is read when the tick runs; changing it later does not
        ' affect files already loaded, and Timer2 no longer fires to pick up the change.
        If Label10.Text = "16" Then
            ' Timer2 is stopped here before Date16 is opened. Timer12, started above, keeps
            ' running whatever happens in this block.
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date16\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date16\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date16\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date16\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date16\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date16\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date16\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date16\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            ' Playlist5 of Date16 goes to ListBox14. The playlist boxes of pairs 2 to 7 are the
            ' even numbers 8 to 18.
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date16\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date16\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date16\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date16\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date16\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date16\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 is enabled after the Date16 reads.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "17" reads Date17. Each line of the fourteen files becomes one item, so the total number
        ' of items added equals the total number of lines across the folder's files.
        If Label10.Text = "17" Then
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date17\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date17\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date17\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date17\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            ' Playlist3 of Date17 goes to ListBox10 (2·3+4 = 10). Its name file follows into
            ' ListBox9.
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date17\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date17\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date17\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date17\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date17\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date17\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date17\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date17\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date17\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            ' filmname7 of Date17 is the final file. Its Close is the last file operation before
            ' Timer3 is turned on.
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date17\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 starts once Date17 is fully loaded.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "18" selects Date18. Apart from the folder, this block makes the same fourteen reads, so
        ' the boxes have the same layout whichever day is chosen.
        If Label10.Text = "18" Then
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date18\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date18\filmname1.txt")

            While (reader1.Peek() > -1)
                ' Appends one filmname1 line of Date18 to ListBox2; the box grows by one item for
                ' each line read.
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date18\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date18\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date18\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date18\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date18\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date18\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            ' Playlist5 of Date18 goes into ListBox14. A failure here leaves the first four pairs
            ' loaded (ListBox1, 2, 8, 7, 10, 9, 12, 11) and the last three pairs untouched.
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date18\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date18\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date18\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date18\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date18\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date18\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 is started after Date18 finishes loading.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "19" reads Date19. A day block either completes with Timer3 on, or stops at the first
        ' failing file with Timer3 off. The only difference between partial outcomes is how many
        ' boxes already received lines.
        If Label10.Text = "19" Then
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date19\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date19\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date19\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date19\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            ' Playlist3 of Date19 goes to ListBox10. The sixth file of the day opens only after
            ' the first five are closed.
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date19\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date19\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date19\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date19\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date19\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date19\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date19\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            ' filmname6 of Date19 goes to ListBox15, paired with Playlist6 in ListBox16.
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date19\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date19\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date19\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 is started when the Date19 reads finish.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "20" selects Date20. Like every block, it adds to the boxes without removing anything,
        ' so lines from an earlier load remain ahead of these.
        If Label10.Text = "20" Then
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date20\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date20\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            ' Playlist2 of Date20 goes to ListBox8. With empty boxes beforehand, its first line is
            ' item 0, matching item 0 of ListBox7 once filmname2 is read.
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date20\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date20\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date20\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date20\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date20\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date20\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date20\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date20\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date20\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            ' filmname6 of Date20 goes into ListBox15. An empty file leaves ListBox15 without new
            ' Date20 items while the rest of the block carries on.
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date20\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date20\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date20\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 is enabled after the last Date20 file.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "21" reads Date21. The 21 tests that come before this one all fail on the same tick
        ' before this block runs.
        If Label10.Text = "21" Then
            Timer2.Enabled = False
            ' Playlist1 of Date21 is opened first. A failure here leaves every box without Date21
            ' lines and Timer3 unchanged.
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date21\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date21\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date21\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date21\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date21\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date21\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date21\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date21\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            ' Playlist5 of Date21 goes to ListBox14 (2·5+4 = 14).
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date21\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date21\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date21\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date21\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date21\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date21\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 is started after Date21 has loaded.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "22" selects Date22; the reading order is the same as for every other day.
        If Label10.Text = "22" Then
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date22\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date22\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date22\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date22\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date22\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date22\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date22\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            ' filmname4 of Date22 goes to ListBox11. If it throws, ListBox12 already holds
            ' Playlist4's lines while its name box gets none.
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date22\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date22\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date22\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date22\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date22\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            ' Playlist7 of Date22 goes to ListBox18, the last playlist box.
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date22\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date22\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 is enabled after Date22 has loaded.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "23" reads Date23. Because the code is compared as a string, "23" and a padded value
        ' like "023" are different, and the latter matches nothing.
        If Label10.Text = "23" Then
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date23\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date23\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date23\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date23\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            ' Playlist3 of Date23 goes to ListBox10, following the first two pairs.
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date23\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date23\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date23\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date23\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date23\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            ' filmname5 of Date23 goes to ListBox13 (2·5+3 = 13).
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date23\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date23\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date23\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date23\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date23\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 is started after the last Date23 read.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "24" selects Date24.
        If Label10.Text = "24" Then
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date24\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            ' Closes Playlist1 of Date24 before filmname1 is opened.
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date24\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date24\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date24\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date24\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date24\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date24\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date24\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            ' Playlist5 of Date24 goes to ListBox14. A line repeated in the file appears twice in
            ' the box.
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date24\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date24\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date24\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date24\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date24\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date24\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 is enabled after Date24 has loaded.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "25" reads Date25.
        If Label10.Text = "25" Then
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date25\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date25\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date25\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            ' filmname2 of Date25 goes to ListBox7, the name box for Playlist2's ListBox8.
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date25\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date25\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date25\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date25\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date25\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date25\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date25\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date25\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date25\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date25\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            ' filmname7 of Date25 goes to ListBox17, the last read before Timer3 starts.
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date25\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 starts after the Date25 block.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "26" selects Date26.
        If Label10.Text = "26" Then
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date26\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date26\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date26\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date26\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date26\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date26\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            ' Playlist4 of Date26 goes to ListBox12 (2·4+4 = 12).
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date26\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date26\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date26\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date26\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date26\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            ' filmname6 of Date26 goes to ListBox15.
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date26\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date26\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date26\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 is enabled after Date26 has loaded.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "27" reads Date27.
        If Label10.Text = "27" Then
            ' Timer2 is stopped here, before any Date27 file is opened.
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date27\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date27\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date27\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date27\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date27\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date27\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date27\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date27\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            ' Playlist5 of Date27 goes to ListBox14.
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date27\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date27\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date27\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date27\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date27\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date27\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 starts after the Date27 reads.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "28" selects Date28.
        If Label10.Text = "28" Then
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date28\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date28\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date28\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date28\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            ' Playlist3 of Date28 goes to ListBox10.
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date28\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date28\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date28\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date28\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date28\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date28\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date28\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            ' filmname6 of Date28 goes to ListBox15.
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date28\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date28\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date28\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 is enabled after Date28 has loaded.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "29" reads Date29.
        If Label10.Text = "29" Then
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date29\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            ' filmname1 of Date29 goes to ListBox2.
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date29\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date29\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date29\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date29\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date29\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date29\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date29\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date29\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date29\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            ' Playlist6 of Date29 goes to ListBox16 (2·6+4 = 16).
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date29\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date29\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date29\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date29\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 starts after the Date29 reads.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "30" selects Date30.
        If Label10.Text = "30" Then
            Timer2.Enabled = False
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date30\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date30\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date30\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date30\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            ' Playlist3 of Date30 goes to ListBox10.
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date30\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date30\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date30\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date30\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date30\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date30\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date30\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            ' filmname6 of Date30 goes to ListBox15.
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date30\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date30\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date30\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 is enabled after Date30 has loaded.
            Timer3.Enabled = True
            Timer2.Enabled = False
        End If
        ' "31" is the last code tested. Any other Label10 value leaves the tick without loading
        ' files, and Timer2 fires again at its next interval.
        If Label10.Text = "31" Then
            Timer2.Enabled = False
            ' Playlist1 of Date31 is the first of its fourteen reads.
            Dim reader As New StreamReader("D:\channelHD\Filmlist\Date31\Playlist1.txt")

            While (reader.Peek() > -1)
                ListBox1.Items.Add(reader.ReadLine())

            End While
            reader.Close()
            Dim reader1 As New StreamReader("D:\channelHD\Filmlist\Date31\filmname1.txt")

            While (reader1.Peek() > -1)
                ListBox2.Items.Add(reader1.ReadLine())

            End While
            reader1.Close()
            Dim reader2 As New StreamReader("D:\channelHD\Filmlist\Date31\Playlist2.txt")

            While (reader2.Peek() > -1)
                ListBox8.Items.Add(reader2.ReadLine())

            End While
            reader2.Close()
            Dim reader3 As New StreamReader("D:\channelHD\Filmlist\Date31\filmname2.txt")

            While (reader3.Peek() > -1)
                ListBox7.Items.Add(reader3.ReadLine())

            End While
            reader3.Close()
            Dim reader4 As New StreamReader("D:\channelHD\Filmlist\Date31\Playlist3.txt")

            While (reader4.Peek() > -1)
                ListBox10.Items.Add(reader4.ReadLine())

            End While
            reader4.Close()
            Dim reader5 As New StreamReader("D:\channelHD\Filmlist\Date31\filmname3.txt")

            While (reader5.Peek() > -1)
                ListBox9.Items.Add(reader5.ReadLine())

            End While
            reader5.Close()
            Dim reader6 As New StreamReader("D:\channelHD\Filmlist\Date31\Playlist4.txt")

            While (reader6.Peek() > -1)
                ListBox12.Items.Add(reader6.ReadLine())

            End While
            reader6.Close()
            Dim reader7 As New StreamReader("D:\channelHD\Filmlist\Date31\filmname4.txt")

            While (reader7.Peek() > -1)
                ListBox11.Items.Add(reader7.ReadLine())

            End While
            reader7.Close()
            Dim reader8 As New StreamReader("D:\channelHD\Filmlist\Date31\Playlist5.txt")

            While (reader8.Peek() > -1)
                ListBox14.Items.Add(reader8.ReadLine())

            End While
            reader8.Close()
            Dim reader9 As New StreamReader("D:\channelHD\Filmlist\Date31\filmname5.txt")

            While (reader9.Peek() > -1)
                ListBox13.Items.Add(reader9.ReadLine())

            End While
            reader9.Close()
            ' Playlist6 of Date31 goes to ListBox16.
            Dim reader10 As New StreamReader("D:\channelHD\Filmlist\Date31\Playlist6.txt")

            While (reader10.Peek() > -1)
                ListBox16.Items.Add(reader10.ReadLine())

            End While
            reader10.Close()
            Dim reader11 As New StreamReader("D:\channelHD\Filmlist\Date31\filmname6.txt")

            While (reader11.Peek() > -1)
                ListBox15.Items.Add(reader11.ReadLine())

            End While
            reader11.Close()
            Dim reader12 As New StreamReader("D:\channelHD\Filmlist\Date31\Playlist7.txt")

            While (reader12.Peek() > -1)
                ListBox18.Items.Add(reader12.ReadLine())

            End While
            reader12.Close()
            ' filmname7 of Date31 goes to ListBox17, the last file of the last block.
            Dim reader13 As New StreamReader("D:\channelHD\Filmlist\Date31\filmname7.txt")

            While (reader13.Peek() > -1)
                ListBox17.Items.Add(reader13.ReadLine())

            End While
            reader13.Close()
            ' Timer3 starts once every Date31 file has been read and closed.
            Timer3.Enabled = True
            ' Timer2 ends this tick stopped, just as at the end of each of the other 30 blocks.
            Timer2.Enabled = False
        End If


    End Sub

End Class
