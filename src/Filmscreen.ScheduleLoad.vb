' Loads one day's schedule of text files into the form's list boxes, driven only by the Timer12
' tick. On each tick the handler tests Label10's text against the literals "01" to "31" in turn. A
' matching block stops the timer and opens nine readers in a fixed order: filmname1, then
' songname1, then filmname2 to filmname7. Every line of each file is appended to one list box, and
' that box's first item is selected before the next file is opened. The form's controls are the
' only shared state: Label10 must already hold the day when a tick arrives, and the list boxes are
' never emptied, so each load adds to what they hold.
Partial Public Class Filmscreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Timer12 tick handler. It loads the schedule for the day held in Label10 into eight list
    ''' boxes. ListBox24 and ListBox25 to ListBox30 get filmname1.txt to filmname7.txt, and
    ''' ListBox31 gets songname1.txt. Every file comes from a DateN folder under D:\channelHD, where
    ''' N is the day without its leading zero. Timer12 is switched off first inside a block whose
    ''' day matches. While Label10 holds any other text, each tick does nothing and the timer keeps
    ''' firing.
    ''' </summary>
    Private Sub Timer12_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer12.Tick
        ' Label10.Text is compared with "=" as a whole string, not as a number, so only the exact
        ' two-character text "01" enters this block; "1", " 01" or "01 " match none of the 31
        ' literals. The tests are separate Ifs rather than ElseIf, so after this block the
        ' remaining thirty comparisons still run against the same label text.
        If Label10.Text = "01" Then
            ' Setting Enabled to False stops further Tick events from being raised, but it does
            ' not end this call, which goes on to read all eight files for the day.
            Timer12.Enabled = False
            ' The path is absolute and fixed. The folder number drops the label's leading zero, so
            ' "01" reads Date1. If the file does not exist, the constructor throws and the remaining
            ' files for this day are not read. Timer12 is already off, so the block does not run again.
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\filmname1.txt")
            ' Peek returns the next character without consuming it, or -1 once the stream is
            ' exhausted, so the loop runs once per line. For a file holding "A", a line break, "B"
            ' and a line break, it adds "A" and "B" and stops, because after the second ReadLine
            ' the reader is at the end and no trailing empty item is added.
            Do While read.Peek > -1
                ' ReadLine returns the line without its CR or LF, and Items.Add appends it after
                ' whatever the box already holds. A blank line in the middle of the file becomes
                ' an empty-string item at its place in the order.
                ListBox24.Items.Add(read.ReadLine)
            Loop
            ' Close releases the file handle once the loop has reached the end; this reader is not
            ' used again in the block.
            read.Close()
            ' Implicit conversion turns the string "0" into the Integer 0, which selects the first
            ' item. If ListBox24 has no items, there is no index 0, and this assignment throws.
            ' If the box held items before this tick, index 0 is the oldest of them, not the first
            ' line of this file.
            ListBox24.SelectedIndex = "0"
            ' The song list is read second, between the first and second film lists. Its file sits
            ' under Songlist rather than Filmlist, with the same DateN numbering. If this read or
            ' any later one fails, the boxes filled earlier keep their lines.
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date1\songname1.txt")
            ' A StreamReader opened with only a path decodes the file as UTF-8 unless it starts
            ' with a byte order mark naming another encoding. Song names saved in another encoding
            ' without a mark may therefore show altered characters.
            Do While read2.Peek > -1
                ' ListBox31 receives lines only from songname1.txt; in every one of the 31 blocks
                ' the second reader writes to this box and to no other.
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ' Setting SelectedIndex raises ListBox31's SelectedIndexChanged event when the
            ' selection actually moves, so any handler attached to it runs here, before the second
            ' film file is opened.
            ListBox31.SelectedIndex = "0"
            ' Film files map to boxes by an offset of 23: filmnameK.txt fills ListBox(23+K). So
            ' filmname2.txt fills ListBox25, and filmname7.txt fills ListBox30.
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            ' filmname3.txt fills ListBox26 (3 + 23 = 26). Each film file has its own reader
            ' variable, read3 to read8, so no reader object is reused between files.
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ' If filmname3.txt is empty, the loop body never runs and ListBox26 keeps its earlier
            ' count, which is zero on a first load. This line then throws, and ListBox27 to
            ' ListBox30 get none of this day's lines.
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ' ListBox30 is the last box filled. When this line runs, all eight files for the day
            ' have been read, and each box had its first item selected as its file finished.
            ListBox30.SelectedIndex = "0"
            ' The timer was switched off at the start of the block, so the load happens once per
            ' start of Timer12, even when a file fails. Changing Label10 afterwards loads nothing
            ' new unless Timer12 is enabled again.
            Timer12.Enabled = False
        End If
        ' Day "02" reads the Date2 folders. The leading zero is dropped from the folder name here
        ' just as for "01", so a folder named Date02 would never be opened.
        If Label10.Text = "02" Then
            Timer12.Enabled = False
            ' The constructor throws DirectoryNotFoundException if the Date2 folder is missing, or
            ' FileNotFoundException if only the file is. Either way nothing has been added yet for
            ' day 2, and Timer12 is already off.
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ' On a first load with a 12-line filmname1.txt, ListBox24 holds items 0 to 11 after
            ' the loop, and index 0, the file's first line, is selected here.
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date2\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ' filmname2.txt, opened after the song list, is the source for ListBox25 (2 + 23 =
            ' 25), and its first line is selected here.
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ' ListBox28 holds filmname5.txt lines for day 2; selecting index 0 may raise
            ' ListBox28's SelectedIndexChanged event before filmname6.txt is opened.
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            ' The timer is already off from the block's first line. This assignment leaves it off
            ' even if it was enabled again while the eight files were being read.
            Timer12.Enabled = False
        End If
        ' Only the text "03" reaches here, and its files come from the Date3 folders. As in every
        ' single-digit day, the folder name carries one digit while the label carries two.
        If Label10.Text = "03" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date3\songname1.txt")
            ' Peek returning -1 is the only way out of this loop. A songname1.txt holding a single
            ' line with no final line break still gives one item, because Peek sees its first
            ' character before ReadLine consumes the whole line.
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            ' filmname3.txt is the third film file but feeds ListBox26, because the box number is
            ' the file number plus 23: 3 + 23 = 26.
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            Timer12.Enabled = False
        End If
        ' Label text "04" selects the Date4 folder under both Filmlist and Songlist.
        If Label10.Text = "04" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ' Items are appended, not replaced. If Timer12 is started again with "04" still in
            ' Label10 and filmname1.txt holds 5 lines, ListBox24 goes from 5 to 10 items, with the
            ' same five names appearing twice.
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date4\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            ' This second disabling for day 4 has an effect only if Timer12.Enabled became True
            ' again during the reads above.
            Timer12.Enabled = False
        End If
        ' Day "05" reads the Date5 folders. The test is exact text equality, so a label showing
        ' "5" or "05 " would not match this block.
        If Label10.Text = "05" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ListBox24.SelectedIndex = "0"
            ' If songname1.txt under Date5 is missing, ListBox24 already holds the filmname1.txt
            ' lines. ListBox31 and ListBox25 to ListBox30 then receive nothing from this tick.
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date5\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\filmname5.txt")
            ' Whitespace in a line is kept as read. Two lines that differ only by a trailing space
            ' become two distinct items in ListBox28.
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            Timer12.Enabled = False
        End If
        ' Day "06" maps to the Date6 folders for all eight files.
        If Label10.Text = "06" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date6\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ' SelectedIndex 0 picks the first song line of the Date6 file on a first load.
            ' ListBox31 needs at least one item by this point, or the assignment throws and the
            ' six film boxes after it stay as they were.
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            ' filmname7.txt, the last file opened for day 6, is the only source for ListBox30 (7 +
            ' 23 = 30).
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            Timer12.Enabled = False
        End If
        ' Day "07" maps to the Date7 folders.
        If Label10.Text = "07" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\filmname1.txt")
            ' Each pass costs one Peek and one ReadLine. A 40-line filmname1.txt runs the body 40
            ' times and adds 40 items, and the 41st Peek returns -1.
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date7\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\filmname3.txt")
            Do While read4.Peek > -1
                ' Lines are added in file order, so on a first load the item at index i of
                ' ListBox26 is line i+1 of filmname3.txt.
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            Timer12.Enabled = False
        End If
        ' Label text "08" loads the Date8 folders.
        If Label10.Text = "08" Then
            Timer12.Enabled = False
            ' ListBox24 is the first box filled for every day. An exception here, such as a
            ' missing Date8 folder, leaves the whole day unloaded with no box changed.
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date8\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ' Selecting index 0 in ListBox30 is the last change to the list boxes for day 8. Any
            ' SelectedIndexChanged handler on ListBox30 runs before the timer assignment below.
            ListBox30.SelectedIndex = "0"
            Timer12.Enabled = False
        End If
        ' Day "09" is the last single-digit day. It reads Date9, while the next block's "10" reads
        ' Date10 with both digits kept.
        If Label10.Text = "09" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date9\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ListBox31.SelectedIndex = "0"
            ' Like every reader here, read3 honours a byte order mark at the start of
            ' filmname2.txt and otherwise decodes the bytes as UTF-8.
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ' ListBox28's first item, the first line of filmname5.txt for day 9, is selected
            ' before filmname6.txt is opened.
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            Timer12.Enabled = False
        End If
        ' From "10" through "31" the folder number is the label text itself. So "10" reads Date10,
        ' and there is no zero to drop.
        If Label10.Text = "10" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ' A zero-byte filmname1.txt under Date10 gives no items. On a first load
            ' ListBox24.Items.Count stays 0, this assignment throws, and the song list and
            ' remaining film lists for day 10 are not read.
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date10\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            ' Timer12 stays off after day 10 is loaded. A new load for any day needs Timer12
            ' enabled again with the wanted day already in Label10.
            Timer12.Enabled = False
        End If
        ' Day "11" reads the Date11 folders.
        If Label10.Text = "11" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date11\songname1.txt")
            Do While read2.Peek > -1
                ' Each song line becomes one ListBox31 item as a plain string. Nothing splits or
                ' parses the line, so any separators inside it stay in the item text.
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\filmname3.txt")
            Do While read4.Peek > -1
                ' filmname3.txt for day 11 goes to ListBox26; the box number is always 23 more
                ' than the film file number.
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            Timer12.Enabled = False
        End If
        ' Day "12" reads the Date12 folders.
        If Label10.Text = "12" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            ' read is closed only after its loop reaches -1. If ReadLine throws partway, the lines
            ' already added stay in ListBox24 and the rest of the day is skipped.
            read.Close()
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date12\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ' ListBox28 shows filmname5.txt (5 + 23 = 28), and its first item is selected here.
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            Timer12.Enabled = False
        End If
        ' Day "13" reads the Date13 folders.
        If Label10.Text = "13" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\filmname1.txt")
            ' A file ending in two line breaks adds one empty-string item. After the last text
            ' line, Peek sees the second break, and ReadLine returns an empty string for it.
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date13\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ' If filmname5.txt for day 13 is empty, this line throws. ListBox24, ListBox31,
            ' ListBox25, ListBox26 and ListBox27 keep the lines they got, while ListBox28 to
            ' ListBox30 receive nothing.
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            Timer12.Enabled = False
        End If
        ' Day "14" reads the Date14 folders.
        If Label10.Text = "14" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date14\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ' If ListBox31 already had index 0 selected from an earlier load, this assignment
            ' leaves the value unchanged and no SelectedIndexChanged event is raised.
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            ' The repeated disable leaves Timer12 off after day 14, whatever happened to it during
            ' the reads.
            Timer12.Enabled = False
        End If
        ' Day "15" reads the Date15 folders. The label has no leading zero here, so the folder
        ' number equals the label text.
        If Label10.Text = "15" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date15\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            ' filmname4.txt feeds ListBox27 (4 + 23 = 27). It is the fifth file opened in this
            ' block, after filmname1, songname1, filmname2 and filmname3.
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            Timer12.Enabled = False
        End If
        ' Day "16" reads the Date16 folders.
        If Label10.Text = "16" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\filmname1.txt")
            ' Any character, including a bare line break, keeps the loop going. A file holding
            ' only one line break adds one empty item to ListBox24, and SelectedIndex 0 then
            ' succeeds on that empty item.
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date16\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ' ListBox30 gets filmname7.txt for day 16 and has its first item selected. After this
            ' line, every box for the day has been filled.
            ListBox30.SelectedIndex = "0"
            Timer12.Enabled = False
        End If
        ' Day "17" reads the Date17 folders.
        If Label10.Text = "17" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date17\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ' ListBox31 has a selection after this line, so a handler that reads
            ' ListBox31.SelectedItem finds an item from this point on.
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            ' filmname6.txt fills ListBox29 (6 + 23 = 29).
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            Timer12.Enabled = False
        End If
        ' Day "18" reads the Date18 folders.
        If Label10.Text = "18" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ' Nothing here clears ListBox24. If day 17 loaded 8 lines into it earlier and day 18's
            ' filmname1.txt has 6, the box ends with 14 items, and index 0 is still day 17's first
            ' line.
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date18\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            ' Timer12 is left off after day 18's eight files are read.
            Timer12.Enabled = False
        End If
        ' Day "19" reads the Date19 folders.
        If Label10.Text = "19" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date19\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ListBox31.SelectedIndex = "0"
            ' filmname2.txt goes to ListBox25. By this point the song file for day 19 has already
            ' been read into ListBox31.
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            Timer12.Enabled = False
        End If
        ' Day "20" reads the Date20 folders.
        If Label10.Text = "20" Then
            Timer12.Enabled = False
            ' Each path is a literal. Moving the schedule data to another drive or folder means
            ' changing all 248 paths in this handler (31 days × 8 files).
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date20\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ' ListBox30's first item is selected, which completes day 20's eight lists.
            ListBox30.SelectedIndex = "0"
            Timer12.Enabled = False
        End If
        ' Day "21" reads the Date21 folders.
        If Label10.Text = "21" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date21\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ' The song box is filled second, so ListBox31 has its selection before every film box
            ' except ListBox24.
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            ' Timer12 ends day 21 switched off.
            Timer12.Enabled = False
        End If
        ' Day "22" reads the Date22 folders.
        If Label10.Text = "22" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ' A first load of day 22 leaves ListBox24 with exactly as many items as filmname1.txt
            ' has lines. A blank line counts as one item; a final line break does not add one.
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date22\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            ' filmname5.txt fills ListBox28 (5 + 23 = 28).
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            Timer12.Enabled = False
        End If
        ' Day "23" reads the Date23 folders; the folder number is the two-digit label text
        ' unchanged.
        If Label10.Text = "23" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date23\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ' A missing or empty songname1.txt for day 23 stops the block here. The film lists
            ' from filmname2.txt on are then not read, although ListBox24 is already filled.
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            ' filmname7.txt is opened last and fills ListBox30 (7 + 23 = 30).
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            Timer12.Enabled = False
        End If
        ' Day "24" reads the Date24 folders.
        If Label10.Text = "24" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date24\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\filmname2.txt")
            Do While read3.Peek > -1
                ' Lines of filmname2.txt are appended in order. After a first load,
                ' ListBox25.Items(0) is the file's first line and the last item is its last
                ' non-terminated line.
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            ' Leaves Timer12 off once day 24 is loaded.
            Timer12.Enabled = False
        End If
        ' Day "25" reads the Date25 folders.
        If Label10.Text = "25" Then
            Timer12.Enabled = False
            ' Opening fails with FileNotFoundException if filmname1.txt is absent from Date25.
            ' That failure comes before any box is touched, so the boxes keep exactly what they
            ' held before the tick.
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date25\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ' ListBox27 holds filmname4.txt lines; selecting index 0 may raise its
            ' SelectedIndexChanged event before filmname5.txt is opened.
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            Timer12.Enabled = False
        End If
        ' Day "26" reads the Date26 folders.
        If Label10.Text = "26" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date26\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ' On a first load, index 0 of ListBox31 is the first line of day 26's songname1.txt.
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\filmname5.txt")
            Do While read6.Peek > -1
                ' filmname5.txt for day 26 fills ListBox28; its lines follow any ListBox28 items
                ' left from earlier loads.
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            Timer12.Enabled = False
        End If
        ' Day "27" reads the Date27 folders.
        If Label10.Text = "27" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date27\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ListBox31.SelectedIndex = "0"
            ' After the song list, filmname2.txt is read into ListBox25; from here on the film
            ' files are opened in their own numeric order, 2 to 7.
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            ' The timer is off after day 27, so later changes to Label10 load nothing on their
            ' own.
            Timer12.Enabled = False
        End If
        ' Day "28" reads the Date28 folders.
        If Label10.Text = "28" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ' If filmname1.txt for day 28 has 3 lines and ListBox24 was empty, it now holds
            ' indexes 0 to 2, and this selects index 0.
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date28\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            ' filmname6.txt for day 28 goes to ListBox29 (6 + 23 = 29).
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            Timer12.Enabled = False
        End If
        ' Day "29" reads the Date29 folders.
        If Label10.Text = "29" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date29\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ' The song list's first item is selected before filmname2.txt is opened.
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            ' Leaves Timer12 off after day 29.
            Timer12.Enabled = False
        End If
        ' Day "30" reads the Date30 folders.
        If Label10.Text = "30" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date30\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ' ListBox31 must hold at least one line by this point for day 30, or this line throws
            ' before ListBox25 is filled.
            ListBox31.SelectedIndex = "0"
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            ' filmname7.txt for day 30 is the last file read and fills ListBox30.
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            Timer12.Enabled = False
        End If
        ' Day "31" is the last literal tested. Any other text, such as "32" or "00", passes all 31
        ' blocks and the tick changes nothing.
        If Label10.Text = "31" Then
            Timer12.Enabled = False
            Dim read As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\filmname1.txt")
            Do While read.Peek > -1
                ListBox24.Items.Add(read.ReadLine)
            Loop
            read.Close()
            ListBox24.SelectedIndex = "0"
            Dim read2 As New System.IO.StreamReader("D:\channelHD\Songlist\Date31\songname1.txt")
            Do While read2.Peek > -1
                ListBox31.Items.Add(read2.ReadLine)
            Loop
            read2.Close()
            ListBox31.SelectedIndex = "0"
            ' filmname2.txt for day 31 fills ListBox25; the offset of 23 holds for every film file
            ' in every block.
            Dim read3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\filmname2.txt")
            Do While read3.Peek > -1
                ListBox25.Items.Add(read3.ReadLine)
            Loop
            read3.Close()
            ListBox25.SelectedIndex = "0"
            Dim read4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\filmname3.txt")
            Do While read4.Peek > -1
                ListBox26.Items.Add(read4.ReadLine)
            Loop
            read4.Close()
            ListBox26.SelectedIndex = "0"
            Dim read5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\filmname4.txt")
            Do While read5.Peek > -1
                ListBox27.Items.Add(read5.ReadLine)
            Loop
            read5.Close()
            ListBox27.SelectedIndex = "0"
            Dim read6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\filmname5.txt")
            Do While read6.Peek > -1
                ListBox28.Items.Add(read6.ReadLine)
            Loop
            read6.Close()
            ListBox28.SelectedIndex = "0"
            Dim read7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\filmname6.txt")
            Do While read7.Peek > -1
                ListBox29.Items.Add(read7.ReadLine)
            Loop
            read7.Close()
            ListBox29.SelectedIndex = "0"
            Dim read8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\filmname7.txt")
            Do While read8.Peek > -1
                ListBox30.Items.Add(read8.ReadLine)
            Loop
            read8.Close()
            ListBox30.SelectedIndex = "0"
            ' Timer12 is left off after day 31, just as after every other day's load.
            Timer12.Enabled = False
        End If
    End Sub

End Class
