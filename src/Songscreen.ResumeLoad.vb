' This partial form class does two timed jobs. Timer7's tick closes three other forms and moves
' this form to an x position read from ListBox47. It then loads the playlist chosen by the day
' text in Label9: lines go into ListBox1 and song names into ListBox2, and Timer6 takes over.
' Timer8's tick writes the contents of ListBox10, ListBox11 and ListBox12 to three text files, one
' item per line. It then opens BreackScreen with ListBox2's current text and closes this form.
' ListBox2 links the two jobs: Timer7 fills it, and Timer8 later reads its text, so the load
' should have happened first for that text to be a loaded song name.
Imports System.IO
Partial Public Class Songscreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that the Handles clause on Timer7_Tick can attach to its Tick event;
    ''' the timer's interval and first start are set outside this method.
    ''' </summary>
    Friend WithEvents Timer7 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Runs on every Timer7 tick until a day branch turns the timer off. At most one branch can
    ''' match, because each one tests a different value. If none matches, for example when Label9
    ''' holds "1" or "32", nothing is loaded. Timer7 then stays on, and the steps before the first
    ''' If run again on the next tick.
    ''' </summary>
    Private Sub Timer7_Tick(sender As System.Object, e As System.EventArgs) Handles Timer7.Tick
        ' This Close, and the two below it, run on every tick before the day check, whether or not
        ' a playlist is loaded on this tick.
        schedulescreen.Close()
        ' ListBox47's Text, which is the text of its selected item, is implicitly converted to an
        ' Integer pixel coordinate for the form's left edge. For example, "1366" puts the left
        ' edge 1366 pixels from the left of the screen.
        Left = ListBox47.Text
        ' Copies this form's Name property into PlayControl's Label1 through that form's default
        ' instance, so PlayControl can show which screen is now active.
        PlayControl.Label1.Text = Me.Name
        ' Timer12 is started before the day check, so it runs even on ticks where no playlist
        ' branch matches.
        Timer12.Enabled = True
        Azanscreen.Close()
        AzanTitleband.Close()
        ' Days 01 to 09 are compared as text, so Label9 must hold exactly the two-digit form. For
        ' example, "01" matches here but "1" matches no branch.
        If Label9.Text = "01" Then
            Timer7.Enabled = False
            Dim dates1 As System.IO.StreamReader
            ' StreamReader throws FileNotFoundException if the day's file is missing. Timer7 is
            ' already off, so the next tick does not retry and append the lines again.
            dates1 = New System.IO.StreamReader("D:\channelHD\Songlist\Date1\Playlist1.txt")
            ' Peek returns -1 only at the end of the stream, so every line is read, blank ones
            ' included. Items are appended without clearing ListBox1 first, so anything already in
            ' the list stays ahead of them.
            Do While dates1.Peek() > -1
                ListBox1.Items.Add(dates1.ReadLine())
            Loop
            ' Closing the reader releases the file handle before the second file is opened.
            dates1.Close()

            Dim songs1 As System.IO.StreamReader
            ' The song-name file is read in its own loop, so item i of ListBox2 comes from line i
            ' of songname1.txt, just as item i of ListBox1 comes from line i of Playlist1.txt.
            ' Nothing here checks that both files have the same number of lines.
            songs1 = New System.IO.StreamReader("D:\channelHD\Songlist\Date1\songname1.txt")
            Do While songs1.Peek() > -1
                ListBox2.Items.Add(songs1.ReadLine())
            Loop
            songs1.Close()

            ' Timer6 is switched on only after both lists are fully filled, so its ticks see the
            ' complete playlist and song names.
            Timer6.Enabled = True
            ' Timer7 stays off after the load, so the day's files are read once per run of this
            ' handler until Timer7 is enabled again.
            Timer7.Enabled = False
        End If

        ' Same steps as the "01" branch, reading from the Date2 folder. Each later branch differs
        ' only in the folder number and the value compared.
        If Label9.Text = "02" Then
            Timer7.Enabled = False
            Dim dates2 As System.IO.StreamReader
            dates2 = New System.IO.StreamReader("D:\channelHD\Songlist\Date2\Playlist1.txt")
            Do While dates2.Peek() > -1
                ListBox1.Items.Add(dates2.ReadLine())
            Loop
            dates2.Close()

            Dim songs2 As System.IO.StreamReader
            songs2 = New System.IO.StreamReader("D:\channelHD\Songlist\Date2\songname1.txt")
            Do While songs2.Peek() > -1
                ListBox2.Items.Add(songs2.ReadLine())
            Loop
            songs2.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        If Label9.Text = "03" Then
            Timer7.Enabled = False
            Dim dates3 As System.IO.StreamReader
            dates3 = New System.IO.StreamReader("D:\channelHD\Songlist\Date3\Playlist1.txt")
            Do While dates3.Peek() > -1
                ListBox1.Items.Add(dates3.ReadLine())
            Loop
            dates3.Close()

            Dim songs3 As System.IO.StreamReader
            songs3 = New System.IO.StreamReader("D:\channelHD\Songlist\Date3\songname1.txt")
            Do While songs3.Peek() > -1
                ListBox2.Items.Add(songs3.ReadLine())
            Loop
            songs3.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        If Label9.Text = "04" Then
            Timer7.Enabled = False
            Dim dates4 As System.IO.StreamReader
            dates4 = New System.IO.StreamReader("D:\channelHD\Songlist\Date4\Playlist1.txt")
            Do While dates4.Peek() > -1
                ListBox1.Items.Add(dates4.ReadLine())
            Loop
            dates4.Close()

            Dim songs4 As System.IO.StreamReader
            songs4 = New System.IO.StreamReader("D:\channelHD\Songlist\Date4\songname1.txt")
            Do While songs4.Peek() > -1
                ListBox2.Items.Add(songs4.ReadLine())
            Loop
            songs4.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        If Label9.Text = "05" Then
            Timer7.Enabled = False
            Dim dates5 As System.IO.StreamReader
            dates5 = New System.IO.StreamReader("D:\channelHD\Songlist\Date5\Playlist1.txt")
            Do While dates5.Peek() > -1
                ListBox1.Items.Add(dates5.ReadLine())
            Loop
            dates5.Close()

            Dim songs5 As System.IO.StreamReader
            songs5 = New System.IO.StreamReader("D:\channelHD\Songlist\Date5\songname1.txt")
            Do While songs5.Peek() > -1
                ListBox2.Items.Add(songs5.ReadLine())
            Loop
            songs5.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        If Label9.Text = "06" Then
            Timer7.Enabled = False
            Dim dates6 As System.IO.StreamReader
            dates6 = New System.IO.StreamReader("D:\channelHD\Songlist\Date6\Playlist1.txt")
            Do While dates6.Peek() > -1
                ListBox1.Items.Add(dates6.ReadLine())
            Loop
            dates6.Close()

            Dim songs6 As System.IO.StreamReader
            songs6 = New System.IO.StreamReader("D:\channelHD\Songlist\Date6\songname1.txt")
            Do While songs6.Peek() > -1
                ListBox2.Items.Add(songs6.ReadLine())
            Loop
            songs6.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        If Label9.Text = "07" Then
            Timer7.Enabled = False
            Dim dates7 As System.IO.StreamReader
            dates7 = New System.IO.StreamReader("D:\channelHD\Songlist\Date7\Playlist1.txt")
            Do While dates7.Peek() > -1
                ListBox1.Items.Add(dates7.ReadLine())
            Loop
            dates7.Close()

            Dim songs7 As System.IO.StreamReader
            songs7 = New System.IO.StreamReader("D:\channelHD\Songlist\Date7\songname1.txt")
            Do While songs7.Peek() > -1
                ListBox2.Items.Add(songs7.ReadLine())
            Loop
            songs7.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        If Label9.Text = "08" Then
            Timer7.Enabled = False
            Dim dates8 As System.IO.StreamReader
            dates8 = New System.IO.StreamReader("D:\channelHD\Songlist\Date8\Playlist1.txt")
            Do While dates8.Peek() > -1
                ListBox1.Items.Add(dates8.ReadLine())
            Loop
            dates8.Close()

            Dim songs8 As System.IO.StreamReader
            songs8 = New System.IO.StreamReader("D:\channelHD\Songlist\Date8\songname1.txt")
            Do While songs8.Peek() > -1
                ListBox2.Items.Add(songs8.ReadLine())
            Loop
            songs8.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        If Label9.Text = "09" Then
            Timer7.Enabled = False
            Dim dates9 As System.IO.StreamReader
            dates9 = New System.IO.StreamReader("D:\channelHD\Songlist\Date9\Playlist1.txt")
            Do While dates9.Peek() > -1
                ListBox1.Items.Add(dates9.ReadLine())
            Loop
            dates9.Close()

            Dim songs9 As System.IO.StreamReader
            songs9 = New System.IO.StreamReader("D:\channelHD\Songlist\Date9\songname1.txt")
            Do While songs9.Peek() > -1
                ListBox2.Items.Add(songs9.ReadLine())
            Loop
            songs9.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        ' From 10 upward Label9.Text is compared with an Integer, so the text is converted and
        ' compared as a number. For example, "10" matches here, while "01" converts to 1 and does
        ' not.
        If Label9.Text = 10 Then
            Timer7.Enabled = False
            Dim dates10 As System.IO.StreamReader
            dates10 = New System.IO.StreamReader("D:\channelHD\Songlist\Date10\Playlist1.txt")
            Do While dates10.Peek() > -1
                ListBox1.Items.Add(dates10.ReadLine())
            Loop
            dates10.Close()

            Dim songs10 As System.IO.StreamReader
            songs10 = New System.IO.StreamReader("D:\channelHD\Songlist\Date10\songname1.txt")
            Do While songs10.Peek() > -1
                ListBox2.Items.Add(songs10.ReadLine())
            Loop
            songs10.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        ' Same numeric comparison as the 10 branch; the Date11 folder holds this day's two files.
        If Label9.Text = 11 Then
            Timer7.Enabled = False
            Dim dates11 As System.IO.StreamReader
            dates11 = New System.IO.StreamReader("D:\channelHD\Songlist\Date11\Playlist1.txt")
            Do While dates11.Peek() > -1
                ListBox1.Items.Add(dates11.ReadLine())
            Loop
            dates11.Close()

            Dim songs11 As System.IO.StreamReader
            songs11 = New System.IO.StreamReader("D:\channelHD\Songlist\Date11\songname1.txt")
            Do While songs11.Peek() > -1
                ListBox2.Items.Add(songs11.ReadLine())
            Loop
            songs11.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If
        ' Day 12 branch; reads the Date12 folder and starts Timer6 exactly as the other branches
        ' do.
        If Label9.Text = 12 Then
            Timer7.Enabled = False
            Dim dates12 As System.IO.StreamReader
            dates12 = New System.IO.StreamReader("D:\channelHD\Songlist\Date12\Playlist1.txt")
            Do While dates12.Peek() > -1
                ListBox1.Items.Add(dates12.ReadLine())
            Loop
            dates12.Close()

            Dim songs12 As System.IO.StreamReader
            songs12 = New System.IO.StreamReader("D:\channelHD\Songlist\Date12\songname1.txt")
            Do While songs12.Peek() > -1
                ListBox2.Items.Add(songs12.ReadLine())
            Loop
            songs12.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        ' Day 13 branch, same numeric test and folder pattern.
        If Label9.Text = 13 Then
            Timer7.Enabled = False
            Dim dates13 As System.IO.StreamReader
            dates13 = New System.IO.StreamReader("D:\channelHD\Songlist\Date13\Playlist1.txt")
            Do While dates13.Peek() > -1
                ListBox1.Items.Add(dates13.ReadLine())
            Loop
            dates13.Close()

            Dim songs13 As System.IO.StreamReader
            songs13 = New System.IO.StreamReader("D:\channelHD\Songlist\Date13\songname1.txt")
            Do While songs13.Peek() > -1
                ListBox2.Items.Add(songs13.ReadLine())
            Loop
            songs13.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        If Label9.Text = 14 Then
            Timer7.Enabled = False
            Dim dates14 As System.IO.StreamReader
            dates14 = New System.IO.StreamReader("D:\channelHD\Songlist\Date14\Playlist1.txt")
            Do While dates14.Peek() > -1
                ListBox1.Items.Add(dates14.ReadLine())
            Loop
            dates14.Close()

            Dim songs14 As System.IO.StreamReader
            songs14 = New System.IO.StreamReader("D:\channelHD\Songlist\Date14\songname1.txt")
            Do While songs14.Peek() > -1
                ListBox2.Items.Add(songs14.ReadLine())
            Loop
            songs14.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If
        ' Day 15 branch, same numeric test and folder pattern.
        If Label9.Text = 15 Then
            Timer7.Enabled = False
            Dim dates15 As System.IO.StreamReader
            dates15 = New System.IO.StreamReader("D:\channelHD\Songlist\Date15\Playlist1.txt")
            Do While dates15.Peek() > -1
                ListBox1.Items.Add(dates15.ReadLine())
            Loop
            dates15.Close()

            Dim songs15 As System.IO.StreamReader
            songs15 = New System.IO.StreamReader("D:\channelHD\Songlist\Date15\songname1.txt")
            Do While songs15.Peek() > -1
                ListBox2.Items.Add(songs15.ReadLine())
            Loop
            songs15.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        If Label9.Text = 16 Then
            Timer7.Enabled = False
            Dim dates16 As System.IO.StreamReader
            dates16 = New System.IO.StreamReader("D:\channelHD\Songlist\Date16\Playlist1.txt")
            Do While dates16.Peek() > -1
                ListBox1.Items.Add(dates16.ReadLine())
            Loop
            dates16.Close()

            Dim songs16 As System.IO.StreamReader
            songs16 = New System.IO.StreamReader("D:\channelHD\Songlist\Date16\songname1.txt")
            Do While songs16.Peek() > -1
                ListBox2.Items.Add(songs16.ReadLine())
            Loop
            songs16.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        If Label9.Text = 17 Then
            Timer7.Enabled = False
            Dim dates17 As System.IO.StreamReader
            dates17 = New System.IO.StreamReader("D:\channelHD\Songlist\Date17\Playlist1.txt")
            Do While dates17.Peek() > -1
                ListBox1.Items.Add(dates17.ReadLine())
            Loop
            dates17.Close()

            Dim songs17 As System.IO.StreamReader
            songs17 = New System.IO.StreamReader("D:\channelHD\Songlist\Date17\songname1.txt")
            Do While songs17.Peek() > -1
                ListBox2.Items.Add(songs17.ReadLine())
            Loop
            songs17.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        If Label9.Text = 18 Then
            Timer7.Enabled = False
            Dim dates18 As System.IO.StreamReader
            dates18 = New System.IO.StreamReader("D:\channelHD\Songlist\Date18\Playlist1.txt")
            Do While dates18.Peek() > -1
                ListBox1.Items.Add(dates18.ReadLine())
            Loop
            dates18.Close()

            Dim songs18 As System.IO.StreamReader
            songs18 = New System.IO.StreamReader("D:\channelHD\Songlist\Date18\songname1.txt")
            Do While songs18.Peek() > -1
                ListBox2.Items.Add(songs18.ReadLine())
            Loop
            songs18.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        ' Day 19 branch, same numeric test and folder pattern.
        If Label9.Text = 19 Then
            Timer7.Enabled = False
            Dim dates19 As System.IO.StreamReader
            dates19 = New System.IO.StreamReader("D:\channelHD\Songlist\Date19\Playlist1.txt")
            Do While dates19.Peek() > -1
                ListBox1.Items.Add(dates19.ReadLine())
            Loop
            dates19.Close()

            Dim songs19 As System.IO.StreamReader
            songs19 = New System.IO.StreamReader("D:\channelHD\Songlist\Date19\songname1.txt")
            Do While songs19.Peek() > -1
                ListBox2.Items.Add(songs19.ReadLine())
            Loop
            songs19.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        If Label9.Text = 20 Then
            Timer7.Enabled = False
            Dim dates20 As System.IO.StreamReader
            dates20 = New System.IO.StreamReader("D:\channelHD\Songlist\Date20\Playlist1.txt")
            Do While dates20.Peek() > -1
                ListBox1.Items.Add(dates20.ReadLine())
            Loop
            dates20.Close()

            Dim songs20 As System.IO.StreamReader
            songs20 = New System.IO.StreamReader("D:\channelHD\Songlist\Date20\songname1.txt")
            Do While songs20.Peek() > -1
                ListBox2.Items.Add(songs20.ReadLine())
            Loop
            songs20.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        If Label9.Text = 21 Then
            Timer7.Enabled = False
            Dim dates21 As System.IO.StreamReader
            dates21 = New System.IO.StreamReader("D:\channelHD\Songlist\Date21\Playlist1.txt")
            Do While dates21.Peek() > -1
                ListBox1.Items.Add(dates21.ReadLine())
            Loop
            dates21.Close()

            Dim songs21 As System.IO.StreamReader
            songs21 = New System.IO.StreamReader("D:\channelHD\Songlist\Date21\songname1.txt")
            Do While songs21.Peek() > -1
                ListBox2.Items.Add(songs21.ReadLine())
            Loop
            songs21.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        If Label9.Text = 22 Then
            Timer7.Enabled = False
            Dim dates22 As System.IO.StreamReader
            dates22 = New System.IO.StreamReader("D:\channelHD\Songlist\Date22\Playlist1.txt")
            Do While dates22.Peek() > -1
                ListBox1.Items.Add(dates22.ReadLine())
            Loop
            dates22.Close()

            Dim songs22 As System.IO.StreamReader
            songs22 = New System.IO.StreamReader("D:\channelHD\Songlist\Date22\songname1.txt")
            Do While songs22.Peek() > -1
                ListBox2.Items.Add(songs22.ReadLine())
            Loop
            songs22.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        If Label9.Text = 23 Then
            Timer7.Enabled = False
            Dim dates23 As System.IO.StreamReader
            dates23 = New System.IO.StreamReader("D:\channelHD\Songlist\Date23\Playlist1.txt")
            Do While dates23.Peek() > -1
                ListBox1.Items.Add(dates23.ReadLine())
            Loop
            dates23.Close()

            Dim songs23 As System.IO.StreamReader
            songs23 = New System.IO.StreamReader("D:\channelHD\Songlist\Date23\songname1.txt")
            Do While songs23.Peek() > -1
                ListBox2.Items.Add(songs23.ReadLine())
            Loop
            songs23.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        ' Day 24 branch, same numeric test and folder pattern.
        If Label9.Text = 24 Then
            Timer7.Enabled = False
            Dim dates24 As System.IO.StreamReader
            dates24 = New System.IO.StreamReader("D:\channelHD\Songlist\Date24\Playlist1.txt")
            Do While dates24.Peek() > -1
                ListBox1.Items.Add(dates24.ReadLine())
            Loop
            dates24.Close()

            Dim songs24 As System.IO.StreamReader
            songs24 = New System.IO.StreamReader("D:\channelHD\Songlist\Date24\songname1.txt")
            Do While songs24.Peek() > -1
                ListBox2.Items.Add(songs24.ReadLine())
            Loop
            songs24.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        If Label9.Text = 25 Then
            Timer7.Enabled = False
            Dim dates25 As System.IO.StreamReader
            dates25 = New System.IO.StreamReader("D:\channelHD\Songlist\Date25\Playlist1.txt")
            Do While dates25.Peek() > -1
                ListBox1.Items.Add(dates25.ReadLine())
            Loop
            dates25.Close()

            Dim songs25 As System.IO.StreamReader
            songs25 = New System.IO.StreamReader("D:\channelHD\Songlist\Date25\songname1.txt")
            Do While songs25.Peek() > -1
                ListBox2.Items.Add(songs25.ReadLine())
            Loop
            songs25.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        If Label9.Text = 26 Then
            Timer7.Enabled = False
            Dim dates26 As System.IO.StreamReader
            dates26 = New System.IO.StreamReader("D:\channelHD\Songlist\Date26\Playlist1.txt")
            Do While dates26.Peek() > -1
                ListBox1.Items.Add(dates26.ReadLine())
            Loop
            dates26.Close()

            Dim songs26 As System.IO.StreamReader
            songs26 = New System.IO.StreamReader("D:\channelHD\Songlist\Date26\songname1.txt")
            Do While songs26.Peek() > -1
                ListBox2.Items.Add(songs26.ReadLine())
            Loop
            songs26.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        If Label9.Text = 27 Then
            Timer7.Enabled = False
            Dim dates27 As System.IO.StreamReader
            dates27 = New System.IO.StreamReader("D:\channelHD\Songlist\Date27\Playlist1.txt")
            Do While dates27.Peek() > -1
                ListBox1.Items.Add(dates27.ReadLine())
            Loop
            dates27.Close()

            Dim songs27 As System.IO.StreamReader
            songs27 = New System.IO.StreamReader("D:\channelHD\Songlist\Date27\songname1.txt")
            Do While songs27.Peek() > -1
                ListBox2.Items.Add(songs27.ReadLine())
            Loop
            songs27.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        ' Day 28 branch, same numeric test and folder pattern.
        If Label9.Text = 28 Then
            Timer7.Enabled = False
            Dim dates28 As System.IO.StreamReader
            dates28 = New System.IO.StreamReader("D:\channelHD\Songlist\Date28\Playlist1.txt")
            Do While dates28.Peek() > -1
                ListBox1.Items.Add(dates28.ReadLine())
            Loop
            dates28.Close()

            Dim songs28 As System.IO.StreamReader
            songs28 = New System.IO.StreamReader("D:\channelHD\Songlist\Date28\songname1.txt")
            Do While songs28.Peek() > -1
                ListBox2.Items.Add(songs28.ReadLine())
            Loop
            songs28.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        If Label9.Text = 29 Then
            Timer7.Enabled = False
            Dim dates29 As System.IO.StreamReader
            dates29 = New System.IO.StreamReader("D:\channelHD\Songlist\Date29\Playlist1.txt")
            Do While dates29.Peek() > -1
                ListBox1.Items.Add(dates29.ReadLine())
            Loop
            dates29.Close()

            Dim songs29 As System.IO.StreamReader
            songs29 = New System.IO.StreamReader("D:\channelHD\Songlist\Date29\songname1.txt")
            Do While songs29.Peek() > -1
                ListBox2.Items.Add(songs29.ReadLine())
            Loop
            songs29.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If
        ' Day 30 branch, same numeric test and folder pattern.
        If Label9.Text = 30 Then
            Timer7.Enabled = False
            Dim dates30 As System.IO.StreamReader
            dates30 = New System.IO.StreamReader("D:\channelHD\Songlist\Date30\Playlist1.txt")
            Do While dates30.Peek() > -1
                ListBox1.Items.Add(dates30.ReadLine())
            Loop
            dates30.Close()

            Dim songs30 As System.IO.StreamReader
            songs30 = New System.IO.StreamReader("D:\channelHD\Songlist\Date30\songname1.txt")
            Do While songs30.Peek() > -1
                ListBox2.Items.Add(songs30.ReadLine())
            Loop
            songs30.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If

        ' Highest day handled. A Label9 value above 31 matches no branch, so Timer7 keeps ticking
        ' without loading a playlist.
        If Label9.Text = 31 Then
            Timer7.Enabled = False
            Dim dates31 As System.IO.StreamReader
            dates31 = New System.IO.StreamReader("D:\channelHD\Songlist\Date31\Playlist1.txt")
            Do While dates31.Peek() > -1
                ListBox1.Items.Add(dates31.ReadLine())
            Loop
            dates31.Close()

            Dim songs31 As System.IO.StreamReader
            songs31 = New System.IO.StreamReader("D:\channelHD\Songlist\Date31\songname1.txt")
            Do While songs31.Peek() > -1
                ListBox2.Items.Add(songs31.ReadLine())
            Loop
            songs31.Close()

            Timer6.Enabled = True
            Timer7.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Without a Handles clause, this empty method is not attached to any event by its declaration.
    ''' </summary>
    Private Sub ListBox13_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Empty handler. It fires on every SelectedIndex change to ListBox12, including the ones
    ''' Timer8_Tick makes while saving, and does nothing.
    ''' </summary>
    Private Sub ListBox12_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox12.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Saves three lists to the "song prev position" folder and then hands over to BreackScreen.
    ''' Each list is written by stepping its SelectedIndex from 0 upward and writing SelectedItem
    ''' until setting an index past the end throws. The Catch then closes the writer and restores
    ''' the selection. The three saves run in order: ListBox10 to Lfileno.txt, ListBox11 to
    ''' Lfname.txt, and ListBox12 to Ltpos.txt.
    ''' </summary>
    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        ' ListBox12 is reset to exactly one item, Label21's text, so Ltpos.txt always gets one
        ' line.
        ListBox12.Items.Clear()
        ListBox12.Items.Add(Label21.Text)

        ' The string "0" is implicitly converted to the Integer 0. This selects the single item
        ' just added.
        ListBox12.SelectedIndex = "0"
        Dim x As Integer = -1
        ' StreamWriter with only a path creates the file, or overwrites it if it exists. An empty
        ' list therefore still leaves an empty file behind. The folder must already exist, or the
        ' constructor throws before the Try starts.
        Dim SW As New StreamWriter("D:\channelHD\song prev position\Lfileno.txt")
        ' Remembers the user-visible selection so it can be put back after the loop has moved it
        ' across every item.
        Dim iStore As Integer = ListBox10.SelectedIndex
        Try
            ' In practice the loop exits through the exception, not the Until test. With 3 items:
            ' x=-1 selects and writes index 0, x=0 writes index 1, x=1 writes index 2. At x=2 the
            ' body sets index 3, which throws ArgumentOutOfRangeException before x can reach
            ' Count. With 0 items, setting index 0 throws straight away.
            Do Until x = ListBox10.Items.Count
                ListBox10.SelectedIndex = x + 1
                SW.WriteLine(ListBox10.SelectedItem)
                x = x + 1
            Loop
        Catch ex As Exception
            ' This Close is reached only through the exception. It flushes the buffered lines to
            ' disk, so the file's contents depend on this Catch running.
            SW.Close()
            ' Puts back the selection saved before the loop. That saved value may be -1, meaning
            ' nothing was selected.
            ListBox10.SelectedIndex = iStore
        End Try
        Dim x1 As Integer = -1
        ' Same write-by-selection pattern as above, for ListBox11 into Lfname.txt.
        Dim SW1 As New StreamWriter("D:\channelHD\song prev position\Lfname.txt")
        ' Saved ListBox11 selection, put back in the Catch below.
        Dim iStore1 As Integer = ListBox11.SelectedIndex
        Try
            Do Until x1 = ListBox11.Items.Count
                ListBox11.SelectedIndex = x1 + 1
                SW1.WriteLine(ListBox11.SelectedItem)
                x1 = x1 + 1
            Loop
        Catch ex As Exception
            SW1.Close()
            ListBox11.SelectedIndex = iStore1
        End Try
        Dim x2 As Integer = -1
        ' Ltpos.txt receives ListBox12's single item, Label21's text, as its only line.
        Dim SW2 As New StreamWriter("D:\channelHD\song prev position\Ltpos.txt")
        Dim iStore2 As Integer = ListBox12.SelectedIndex
        Try
            ' With one item, x2=-1 writes index 0. The next pass sets index 1, which throws and
            ' ends the loop through the Catch.
            Do Until x2 = ListBox12.Items.Count
                ListBox12.SelectedIndex = x2 + 1
                SW2.WriteLine(ListBox12.SelectedItem)
                x2 = x2 + 1
            Loop
        Catch ex As Exception
            SW2.Close()
            ' Re-selects index 0, the value stored before the loop, since 647 had already selected
            ' the single item.
            ListBox12.SelectedIndex = iStore2
        End Try
        ' BreackScreen is shown through its default instance before its label and timer are set,
        ' so those settings go to the instance that is now visible.
        BreackScreen.Show()
        ' The text "1" is written into BreackScreen's Label9.
        BreackScreen.Label9.Text = "1"
        ' ListBox2.Text is the text of ListBox2's selected item, one of the song names loaded by
        ' Timer7_Tick. It is read here, before Me.Close, while this form's controls still exist.
        BreackScreen.Label7.Text = ListBox2.Text

        ' Timer4 is enabled only after both labels are set, so its first tick sees the values
        ' passed above.
        BreackScreen.Timer4.Enabled = True
        ' Closing is the last step. A form opened with Show is disposed on Close, so every read of
        ' this form's controls must come before this line.
        Me.Close()
    End Sub
End Class
