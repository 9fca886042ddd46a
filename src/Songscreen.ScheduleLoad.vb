' Fills eight list boxes from one day's schedule files each time Timer12 fires, and chooses the
' day by the exact text in Label9. Timer12_Tick compares Label9.Text with "01" through "31" in 31
' separate If blocks. The matching block reads seven film-name files from that day's Filmlist
' folder and one song-name file from its Songlist folder, adds one list item per line, and selects
' the first item of each list. The timer is switched off inside the matching block, so one
' enabling of Timer12 gives at most one load. This code only appends to the lists and never clears
' them.
Imports WMPLib
Partial Public Class Songscreen
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on every tick of Timer12 until one of the day branches below is entered. Label9 is
    ''' expected to hold the day of the month as two digits, "01" to "31". The matching branch reads
    ''' that day's eight schedule files into eight lists. It switches the timer off first and then
    ''' selects the first entry of each list, so a load runs once each time the timer is enabled.
    ''' Any other text in Label9, such as "1" without the leading zero, matches no branch. In that
    ''' case nothing is read and the timer keeps firing.
    ''' </summary>
    Private Sub Timer12_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer12.Tick
        ' Branch "01" reads from the Date1 folders. Every branch reads its files in the same
        ' order: filmname1 to filmname7 go to ListBox13, ListBox14, ListBox15, ListBox16,
        ' ListBox17, ListBox18 and ListBox23, and the Songlist file songname1 goes to ListBox24.
        ' No branch shares code with another, so a new list or file must be added to all 31
        ' branches.
        If Label9.Text = "01" Then
            Timer12.Enabled = False
            ' Folder names drop the leading zero: "01" reads Date1, "09" reads Date9 and "10"
            ' reads Date10. If this file or its folder is missing, the StreamReader constructor
            ' throws before anything is added. Timer12 is already switched off at that point,
            ' because that happens at the start of the branch.
            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\filmname1.txt")
            ' Peek returns the next character without consuming it, or -1 at the end of the
            ' stream, so the loop stops right after the last line. ReadLine strips the CR, LF or
            ' CRLF terminator. A file that ends with a line break therefore adds no extra empty
            ' item, but a blank line inside the file adds an empty string. Lines are not trimmed,
            ' so leading or trailing spaces stay part of the item.
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            ' Close releases filmname1.txt before ListBox13 is selected. Any code that reacts to
            ' that selection therefore runs after this reader has let go of the file.
            objReader.Close()
            ' The string "0" becomes the Integer 0 through Visual Basic's implicit conversion.
            ' Selecting index 0 needs at least one item. An empty filmname1.txt leaves ListBox13
            ' empty, and this assignment then throws ArgumentOutOfRangeException. The remaining
            ' lists of the day stay unloaded and Timer12 stays off. When the selection changes,
            ' ListBox13 also raises SelectedIndexChanged here, before the next file is opened.
            ListBox13.SelectedIndex = "0"

            ' filmname2.txt goes to ListBox14. Each reader has its own variable name because all
            ' eight are declared in the same If block. A second Dim objReader in that block would
            ' not compile.
            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ' As with every SelectedIndex assignment here, "0" becomes 0 only because Option
            ' Strict is Off for this code. With Option Strict On, this string-to-Integer
            ' assignment would not compile.
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            ' ListBox17 receives filmname5.txt. If this constructor throws, ListBox13 to ListBox16
            ' keep the lines just added and their selection at index 0. ListBox17, ListBox18,
            ' ListBox23 and ListBox24 then get nothing from this day.
            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            ' The seventh film file goes to ListBox23, not ListBox19. The list numbers jump from
            ' ListBox18 to ListBox23, while the file numbers go on from filmname6 to filmname7.
            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            ' Only this last read uses the Songlist tree. Its folder follows the same day rule as
            ' the film folders, so day "01" reads Songlist\Date1\songname1.txt.
            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date1\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            ' The timer was already switched off at the start of the branch, so an exception
            ' before this point does not make it run again. After it is off,
            ' another load needs Timer12 enabled again. That load would append after the current
            ' entries, since the lists are not cleared here.
            Timer12.Enabled = False


        End If

        ' Branch "02" reads the Date2 folders. The blocks are separate If statements, not ElseIf,
        ' so after branch "01" runs, this comparison and the 29 after it are still evaluated in
        ' the same tick. Each one reads Label9.Text again, so a later branch runs in the same tick
        ' only if Label9.Text has changed to its text by then.
        If Label9.Text = "02" Then
            ' Timer12 goes off here, before the first constructor, so a failed read is not retried
            ' on the next tick. The files of day 2 are read at most once per enabling.
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ' Worked example: if Date2's filmname1.txt holds three lines and ListBox13 was empty,
            ' ListBox13 gains three items in file order, and index 0 selects the first of those
            ' three lines.
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ' If ListBox14 already had items from an earlier load, the new lines go after them and
            ' index 0 still points to the old first item. For example, with 4 old items and 2 new
            ' lines, ListBox14 ends with 6 items and the selection stays on old item 1.
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            ' Day 2's song file is read last, so an exception in any of Date2's film files leaves
            ' ListBox24 untouched.
            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date2\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False

        End If

        ' Branch "03" reads the Date3 folders. The test is plain string equality, so "3" or " 03"
        ' does not enter it; Label9 must hold exactly the two characters 0 and 3.
        If Label9.Text = "03" Then
            Timer12.Enabled = False


            ' StreamReader detects a byte order mark and otherwise decodes as UTF-8. Film names
            ' saved in another code page can therefore show changed characters in ListBox13.
            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ' Each list is selected right after it is filled and before the next file is opened.
            ' Code reacting to ListBox13's selection at this point would still find ListBox14
            ' without any of day 3's lines.
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            ' Date3's song list goes to ListBox24. songname1.txt is the only file read from a
            ' Songlist folder, here and in every other branch.
            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date3\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Day "04" maps to the Date4 folders. As in every branch, a missing or empty file stops
        ' the branch at that file and leaves the timer off.
        If Label9.Text = "04" Then
            ' This branch does not depend on anything branch "03" did. Every branch reads its own
            ' eight files into the same eight lists, so only the day text decides the source
            ' folders.
            Timer12.Enabled = False


            ' A missing Date4 folder makes this constructor throw DirectoryNotFoundException, and
            ' a missing filmname1.txt in an existing folder throws FileNotFoundException. This is
            ' the first disk access of the branch, so no list has changed in this tick when either
            ' is thrown.
            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date4\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ' ListBox24 is selected last. Once this line completes, each of the eight lists holds
            ' at least one item, because each earlier SelectedIndex assignment would have thrown
            ' on an empty list.
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Branch "05" reads the Date5 folders and fills the same eight lists in the same order as
        ' the branches above.
        If Label9.Text = "05" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\filmname1.txt")
            Do While objReader.Peek() > -1
                ' Duplicate lines are not filtered, so a name that appears twice in filmname1.txt
                ' becomes two separate items in ListBox13.
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\filmname4.txt")
            ' A line made only of spaces or tabs is added as it is. Only the end of the stream
            ' stops the loop, not the content of a line.
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date5\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Branch "06" reads the Date6 folders. Each line is added as a String and is neither
        ' parsed nor checked, so any text in a file appears in its list exactly as written.
        If Label9.Text = "06" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            ' filmname3.txt of day 6 goes to ListBox15. Each file is read to its end in one pass
            ' inside this tick, so a long file delays the remaining reads and the return from the
            ' handler.
            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date6\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Branch "07" reads the Date7 folders. The folder name takes the day without its leading
        ' zero, so the text "07" maps to Date7, never to a folder named Date07.
        If Label9.Text = "07" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ' Once ListBox14 is selected, an exception from the filmname3.txt read of day 7 would
            ' leave exactly ListBox13 and ListBox14 loaded for this day.
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date7\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            ' This second switch-off runs only when all eight files of day 7 were read and all
            ' eight lists were selected. Reaching it means the branch finished without an
            ' exception.
            Timer12.Enabled = False


        End If
        ' Branch "08" reads the Date8 folders. The paths are written out in full in each branch,
        ' so a change to day 8's folder layout has to be made here and affects no other day.
        If Label9.Text = "08" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            ' Day 8's song file comes from Songlist\Date8, a sibling tree of Filmlist under the
            ' same channelHD folder.
            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date8\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Branch "09" reads the Date9 folders. Nine is the last day whose folder drops a leading
        ' zero; from "10" onward, the folder suffix is the label text unchanged.
        If Label9.Text = "09" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ' Worked example: a 10-line filmname1.txt read into an empty ListBox13 gives items 0
            ' to 9, and this line selects item 0, the file's first line.
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date9\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Branch "10" is the first whose label text and folder suffix are the same: "10" reads
        ' Date10. The same holds for every later branch through "31".
        If Label9.Text = "10" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ' ListBox16's selection follows the same rule as the other lists. Index 0 is the first
            ' item of the whole list, which is this file's first line only when ListBox16 was
            ' empty before the load.
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date10\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Branch "11" reads the Date11 folders. The seven Filmlist files are read before the
        ' single Songlist file, so every film list of the day is loaded before ListBox24 changes.
        If Label9.Text = "11" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ' For day 11, ListBox17 takes filmname5.txt from Filmlist\Date11. The first four lists
            ' of the day are already filled and selected at this point.
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date11\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Branch "12" reads the Date12 folders. Nothing here clears the lists, so enabling Timer12
        ' twice while Label9 shows "12" loads day 12 twice. Each list then holds every line of its
        ' file two times, and index 0 still selects the first copy.
        If Label9.Text = "12" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ' Day 12's fourth film file goes to ListBox16. The selection here is set before
            ' filmname5.txt is opened, as in every other pair of reads.
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date12\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Branch "13" reads the Date13 folders. Only digits are compared, so case or culture rules
        ' of the string comparison do not change which branch matches.
        If Label9.Text = "13" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ' For day 13, ListBox23 receives filmname7.txt, the last film file. Only the song file
            ' remains after this selection.
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date13\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Branch "14" reads the Date14 folders. This handler has no Try block, so an exception
        ' from any of the eight reads leaves Timer12_Tick without running the rest of the branch
        ' or the comparisons for "15" to "31".
        If Label9.Text = "14" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ' ListBox23 is selected with day 14's seventh film file in place. A failure in
            ' songname1.txt would still leave all seven film lists loaded.
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date14\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Day "15" maps to the Date15 folders. The timer is switched off before its first file
        ' is read.
        If Label9.Text = "15" Then
            ' Day 15 uses the same eight-file sequence as the other days. Only the Date15 part of
            ' each path differs from the branches above and below.
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ' On day 15, ListBox18 takes filmname6.txt. The two lists after it, ListBox23 and
            ' ListBox24, are filled in the next two blocks.
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date15\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Branch "16" reads the Date16 folders. Items.Add is called once per line, so each list
        ' grows by exactly the file's line count and keeps the file's line order.
        If Label9.Text = "16" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date16\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Day "17" maps to the Date17 folders. An exception in any of its eight reads leaves the
        ' earlier lists filled and the timer off.
        If Label9.Text = "17" Then
            ' Day 17 reads the Date17 folders in both the Filmlist and Songlist trees. The text
            ' "17" alone selects them; no other input is consulted.
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date17\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Branch "18" reads the Date18 folders. The file-to-list pairing is the same in every
        ' branch, so the n-th film file of any day always ends up in the same list box.
        If Label9.Text = "18" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            ' Day 18's song names come from Songlist\Date18 and go to ListBox24, the only list
            ' filled from that tree.
            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date18\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Branch "19" reads the Date19 folders. The branch that runs depends on Label9.Text at the
        ' moment of the tick, because this handler reads no date or clock itself.
        If Label9.Text = "19" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date19\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Branch "20" reads the Date20 folders. A load for day 20 runs only when Label9 holds
        ' exactly "20" at the time of the tick.
        If Label9.Text = "20" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            ' For day 20, filmname7.txt from Filmlist\Date20 is read into ListBox23, after the six
            ' film files before it were read and selected.
            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date20\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Branch "21" reads the Date21 folders. Lines are appended to whatever each list already
        ' holds, whether that came from an earlier day or from an earlier load of this day.
        If Label9.Text = "21" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date21\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Branch "22" reads the Date22 folders. An empty file in any of its eight reads stops the
        ' branch at that list's SelectedIndex assignment, so the lists after it keep their earlier
        ' contents.
        If Label9.Text = "22" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date22\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If

        ' Branch "23" reads the Date23 folders. Worked trace: filmname1.txt goes to ListBox13, and
        ' so on through filmname7.txt to ListBox23, and then Songlist\Date23\songname1.txt goes to
        ' ListBox24.
        If Label9.Text = "23" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date23\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Branch "24" reads the Date24 folders, with the same order and the same list targets as
        ' every other branch.
        If Label9.Text = "24" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date24\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            ' The timer ends this branch switched off whether or not day 24's reads found any new
            ' lines. If every file had been empty, the first SelectedIndex assignment would
            ' already have thrown.
            Timer12.Enabled = False


        End If
        ' Branch "25" reads the Date25 folders. Only this block's comparison is true while Label9
        ' holds "25", so only day 25's files are opened in this tick.
        If Label9.Text = "25" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date25\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Branch "26" reads the Date26 folders. Each reader is closed before the next one is
        ' created, so at most one schedule file is open at a time while the branch runs.
        If Label9.Text = "26" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date26\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If


        ' Branch "27" reads the Date27 folders, under the same rules as the earlier days for empty
        ' files, missing files and appending.
        If Label9.Text = "27" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date27\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Branch "28" reads the Date28 folders. Day 28 is handled exactly like day 27 and day 29;
        ' only the folder suffix changes.
        If Label9.Text = "28" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date28\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Branch "29" reads the Date29 folders. The code does not check whether the current month
        ' has a 29th day, so this branch runs whenever Label9 holds "29".
        If Label9.Text = "29" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date29\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Branch "30" reads the Date30 folders. Like every branch, it requires all eight of its
        ' files to exist and to hold at least one line for the load to complete.
        If Label9.Text = "30" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date30\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            Timer12.Enabled = False


        End If
        ' Branch "31" is the last comparison. Label9 text such as "32" or "00" falls through all
        ' 31 checks, so nothing is read and the timer keeps running.
        If Label9.Text = "31" Then
            Timer12.Enabled = False


            Dim objReader As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\filmname1.txt")
            Do While objReader.Peek() > -1
                ListBox13.Items.Add(objReader.ReadLine())
            Loop
            objReader.Close()
            ListBox13.SelectedIndex = "0"

            Dim objReader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\filmname2.txt")
            Do While objReader2.Peek() > -1
                ListBox14.Items.Add(objReader2.ReadLine())
            Loop
            objReader2.Close()
            ListBox14.SelectedIndex = "0"

            Dim objReader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\filmname3.txt")
            Do While objReader3.Peek() > -1
                ListBox15.Items.Add(objReader3.ReadLine())
            Loop
            objReader3.Close()
            ListBox15.SelectedIndex = "0"

            Dim objReader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\filmname4.txt")
            Do While objReader4.Peek() > -1
                ListBox16.Items.Add(objReader4.ReadLine())
            Loop
            objReader4.Close()
            ListBox16.SelectedIndex = "0"


            Dim objReader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\filmname5.txt")
            Do While objReader5.Peek() > -1
                ListBox17.Items.Add(objReader5.ReadLine())
            Loop
            objReader5.Close()
            ListBox17.SelectedIndex = "0"


            Dim objReader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\filmname6.txt")
            Do While objReader6.Peek() > -1
                ListBox18.Items.Add(objReader6.ReadLine())
            Loop
            objReader6.Close()
            ListBox18.SelectedIndex = "0"

            Dim objReader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\filmname7.txt")
            Do While objReader7.Peek() > -1
                ListBox23.Items.Add(objReader7.ReadLine())
            Loop
            objReader7.Close()
            ListBox23.SelectedIndex = "0"


            Dim objReader8 As New System.IO.StreamReader("D:\channelHD\Songlist\Date31\songname1.txt")
            Do While objReader8.Peek() > -1
                ListBox24.Items.Add(objReader8.ReadLine())
            Loop
            objReader8.Close()
            ListBox24.SelectedIndex = "0"
            ' After this switch-off, the handler returns with Timer12 disabled. A later enabling
            ' starts the comparison again against whatever Label9 holds then.
            Timer12.Enabled = False


        End If

    End Sub

End Class
