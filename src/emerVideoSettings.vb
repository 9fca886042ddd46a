' Edits and stores the playlists for an emergency video and three further video parts, and
' switches playback to the emergency video screen. Load fills each part's list box from a playlist
' file and, except for the emergency list, a companion one-line time file in fixed folders on the
' D: drive. Browse buttons append a chosen file path, remove buttons drop the selected path, and
' both enable the matching save button. Every save uses one pattern: select each item in turn and
' write it, until selecting past the last item raises the exception whose handler closes the
' writer and restores the selection. Button21 reads PlayControl.Label1.Text to decide which screen
' to close, saves the song or film screen's lists first, then shows EmerVideoScreen.
Imports System.IO
Public Class emerVideoSettings
    ''' <summary>
    ''' Refreshes the clock label on every tick; TimeOfDay holds the current time and is turned into
    ''' text by implicit conversion.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label3.Text = TimeOfDay
    End Sub

    ''' <summary>
    ''' Appends the picked file's full path to ListBox1. Button2 is enabled before the dialog opens,
    ''' so a cancelled pick still enables it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Button2.Enabled = True
        Dim OpenFileDialog1 As New OpenFileDialog
        OpenFileDialog1 = New OpenFileDialog
        OpenFileDialog1.Title = "Video Ad"
        OpenFileDialog1.InitialDirectory = "d:\channelHD\Videoad\"
        ' Only this picker ends with an All Files entry; the part 2 to 4 pickers offer the video
        ' extensions alone.
        OpenFileDialog1.Filter = "Video Files(*.dat)|*.dat|Video Files(*.vob)|*.vob|Video Files(*.mp4)|*.mp4|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(.mpeg)|.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.webm)|*.webm|All Files(*.*)|*.*"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox25.Text = OpenFileDialog1.FileName
            ListBox1.Items.Add(TextBox25.Text)
            ' Moves the selection down one place, which is always a valid index because the list
            ' just grew by one. If the last item or nothing was selected before, the new path
            ' becomes the selection.
            ListBox1.SelectedIndex += 1
        End If


    End Sub

    ''' <summary>
    ''' The save loops set SelectedIndex once per item and raise this event each time; the handler
    ''' is empty, so stepping through the list has no side effect here.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Writes every ListBox1 path, one per line, to Playlist1.txt in the Emergency video folder,
    ''' replacing its previous contents.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim counter As Integer = -1
        Dim Lwritetxt As StreamWriter
        Dim fp%
        'create/open a file to write
        Lwritetxt = New StreamWriter("D:\channelHD\Emergency video\Playlist1.txt")
        fp = ListBox1.SelectedIndex

        Try
            ' The loop has no normal exit. With two items, counter -1 selects and writes index 0,
            ' counter 0 writes index 1, then counter 1 sets SelectedIndex to 2, which throws
            ' ArgumentOutOfRangeException and jumps to the Catch. An empty list throws on the
            ' first pass and leaves an empty file.
            While Not counter = ListBox1.Items.Count


                ListBox1.SelectedIndex = counter + 1
                Lwritetxt.WriteLine(ListBox1.SelectedItem)

                counter = counter + 1

            End While
        Catch ex As Exception
            ' This is the writer's only Close, so the buffered lines are flushed to disk only
            ' because the loop ends by throwing.
            Lwritetxt.Close()
            ' Puts the user's selection back after the loop moved it; -1 restores "nothing
            ' selected".
            ListBox1.SelectedIndex = fp
        End Try
        MsgBox("Emergency video saved")
    End Sub

    ''' <summary>
    ''' Fills the four sections in order, each from its playlist file and then its time file. Every
    ''' file must exist, because a missing one makes the StreamReader constructor throw and the rest
    ''' of Load is skipped.
    ''' </summary>
    Private Sub VideoadSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Lreadtxt As StreamReader
        '------Load Video 1-----
        Lreadtxt = New StreamReader("D:\channelHD\Emergency video\Playlist1.txt")

        ' Peek returns -1 at end of file, so each line, blank ones included, becomes one list item
        ' in file order.
        Do While Lreadtxt.Peek > -1
            ListBox1.Items.Add(Lreadtxt.ReadLine)
        Loop
        Lreadtxt.Close()


        ' The strings "-1" and "0" are converted to Integer implicitly. Index 0 is chosen when the
        ' box reports text; otherwise the selection is cleared.
        If ListBox1.Text = "" Then
            ListBox1.SelectedIndex = "-1"
        Else
            ListBox1.SelectedIndex = "0"
        End If

        Dim Lreadtxt_time As StreamReader
        Lreadtxt_time = New StreamReader("D:\channelHD\Videoad\time1.txt")

        Do While Lreadtxt_time.Peek > -1
            ListBox5.Items.Add(Lreadtxt_time.ReadLine)
        Loop
        Lreadtxt_time.Close()


        ' Selecting index 0 needs at least one line in time1.txt or it throws; TextBox5 then shows
        ' that first line.
        ListBox5.SelectedIndex = "0"
        TextBox5.Text = ListBox5.Text


        '---------load video-2-----
        Dim Lreadtxt2 As StreamReader
        ' Parts 2 to 4 repeat the same read-and-select steps with their own boxes: ListBox2,
        ' ListBox6 and TextBox2, then ListBox3, ListBox7 and TextBox3, then ListBox4, ListBox9 and
        ' TextBox4.
        Lreadtxt2 = New StreamReader("D:\channelHD\Videoad\Playlist2.txt")

        Do While Lreadtxt2.Peek > -1

            ListBox2.Items.Add(Lreadtxt2.ReadLine)

        Loop
        Lreadtxt2.Close()


        If ListBox2.Text = "" Then
            ListBox2.SelectedIndex = "-1"
        Else
            ListBox2.SelectedIndex = "0"
        End If

        Dim Lreadtxt_time2 As StreamReader
        Lreadtxt_time2 = New StreamReader("D:\channelHD\Videoad\time2.txt")

        Do While Lreadtxt_time2.Peek > -1
            ListBox6.Items.Add(Lreadtxt_time2.ReadLine)
        Loop
        Lreadtxt_time2.Close()


        ' As with time1.txt, an empty time2.txt makes this assignment throw.
        ListBox6.SelectedIndex = "0"
        TextBox2.Text = ListBox6.Text
        '------ load video-3-----

        Dim Lreadtxt3 As StreamReader
        Lreadtxt3 = New StreamReader("D:\channelHD\Videoad\Playlist3.txt")

        Do While Lreadtxt3.Peek > -1

            ListBox3.Items.Add(Lreadtxt3.ReadLine)

        Loop
        Lreadtxt3.Close()


        If ListBox3.Text = "" Then
            ListBox3.SelectedIndex = "-1"
        Else
            ListBox3.SelectedIndex = "0"
        End If


        Dim Lreadtxt_time3 As StreamReader
        Lreadtxt_time3 = New StreamReader("D:\channelHD\Videoad\time3.txt")

        Do While Lreadtxt_time3.Peek > -1
            ListBox7.Items.Add(Lreadtxt_time3.ReadLine)
        Loop
        Lreadtxt_time3.Close()


        ListBox7.SelectedIndex = "0"
        TextBox3.Text = ListBox7.Text
        '---------------video-4---------
        Dim Lreadtxt4 As StreamReader
        Lreadtxt4 = New StreamReader("D:\channelHD\Videoad\Playlist4.txt")

        Do While Lreadtxt4.Peek > -1

            ListBox4.Items.Add(Lreadtxt4.ReadLine)

        Loop
        Lreadtxt4.Close()


        If ListBox4.Text = "" Then
            ListBox4.SelectedIndex = "-1"
        Else
            ListBox4.SelectedIndex = "0"
        End If


        Dim Lreadtxt_time4 As StreamReader
        Lreadtxt_time4 = New StreamReader("D:\channelHD\Videoad\time4.txt")

        Do While Lreadtxt_time4.Peek > -1
            ListBox9.Items.Add(Lreadtxt_time4.ReadLine)
        Loop
        Lreadtxt_time4.Close()


        ListBox9.SelectedIndex = "0"
        TextBox4.Text = ListBox9.Text

    End Sub


    ''' <summary>
    ''' Part-3 browse: appends to ListBox3 and enables its save button, Button8.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Button8.Enabled = True
        Dim OpenFileDialog1 As New OpenFileDialog
        OpenFileDialog1 = New OpenFileDialog
        OpenFileDialog1.Title = "Video Ad"
        OpenFileDialog1.InitialDirectory = "d:\channelHD\Videoad\"
        OpenFileDialog1.Filter = "Video Files(*.dat)|*.dat|Video Files(*.vob)|*.vob|Video Files(*.mp4)|*.mp4|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(.mpeg)|.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.webm)|*.webm"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox25.Text = OpenFileDialog1.FileName
            ListBox3.Items.Add(TextBox25.Text)
            ListBox3.SelectedIndex += 1
        End If

    End Sub

    ''' <summary>
    ''' Part-2 browse: appends to ListBox2 and enables its save button, Button5.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Button5.Enabled = True
        Dim OpenFileDialog1 As New OpenFileDialog
        OpenFileDialog1 = New OpenFileDialog
        OpenFileDialog1.Title = "Video Ad"
        OpenFileDialog1.InitialDirectory = "d:\channelHD\Videoad\"
        OpenFileDialog1.Filter = "Video Files(*.dat)|*.dat|Video Files(*.vob)|*.vob|Video Files(*.mp4)|*.mp4|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(.mpeg)|.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.webm)|*.webm"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox25.Text = OpenFileDialog1.FileName
            ListBox2.Items.Add(TextBox25.Text)
            ListBox2.SelectedIndex += 1
        End If
    End Sub

    ''' <summary>
    ''' Saves part 2 in two passes, each ending through its own Catch: the ListBox2 paths go to
    ''' Playlist2.txt, then the time list is rebuilt from TextBox2 and written to time2.txt.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Dim counter As Integer = -1
        Dim Lwritetxt As StreamWriter
        Dim fp%
        'create/open a file to write
        Lwritetxt = New StreamWriter("D:\channelHD\Videoad\Playlist2.txt")
        fp = ListBox2.SelectedIndex

        Try
            While Not counter = ListBox2.Items.Count


                ListBox2.SelectedIndex = counter + 1
                Lwritetxt.WriteLine(ListBox2.SelectedItem)

                counter = counter + 1

            End While
        Catch ex As Exception
            Lwritetxt.Close()
            ListBox2.SelectedIndex = fp
        End Try
        ' Clearing and re-adding leaves exactly one item, so time2.txt always receives one line
        ' holding whatever TextBox2 contains, even an empty string.
        ListBox6.Items.Clear()
        ListBox6.Items.Add(TextBox2.Text)
        Dim counter2 As Integer = -1
        Dim Lwritetxt2 As StreamWriter
        Dim fp2%
        'create/open a file to write
        Lwritetxt2 = New StreamWriter("D:\channelHD\Videoad\time2.txt")
        ' After Clear and Add nothing is selected, so fp2 is -1 here.
        fp2 = ListBox6.SelectedIndex

        Try
            While Not counter2 = ListBox6.Items.Count


                ListBox6.SelectedIndex = counter2 + 1
                Lwritetxt2.WriteLine(ListBox6.SelectedItem)

                counter2 = counter2 + 1

            End While
        Catch ex As Exception
            Lwritetxt2.Close()
            ListBox6.SelectedIndex = fp2
            ' Restoring fp2 alone would leave the box unselected; this selects the single entry,
            ' so ListBox6.Text equals the value just saved.
            ListBox6.SelectedIndex = "0"
        End Try
        MsgBox("Part 2 saved")
    End Sub

    ''' <summary>
    ''' Part-3 save: the same two passes with ListBox3 to Playlist3.txt and TextBox3 through
    ''' ListBox7 to time3.txt.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim counter As Integer = -1
        Dim Lwritetxt As StreamWriter
        Dim fp%
        'create/open a file to write
        Lwritetxt = New StreamWriter("D:\channelHD\Videoad\Playlist3.txt")
        fp = ListBox3.SelectedIndex

        Try
            While Not counter = ListBox3.Items.Count


                ListBox3.SelectedIndex = counter + 1
                Lwritetxt.WriteLine(ListBox3.SelectedItem)

                counter = counter + 1

            End While
        Catch ex As Exception
            Lwritetxt.Close()
            ListBox3.SelectedIndex = fp
        End Try
        ListBox7.Items.Clear()
        ListBox7.Items.Add(TextBox3.Text)
        Dim counter2 As Integer = -1
        Dim Lwritetxt2 As StreamWriter
        Dim fp2%
        'create/open a file to write
        Lwritetxt2 = New StreamWriter("D:\channelHD\Videoad\time3.txt")
        fp2 = ListBox7.SelectedIndex

        Try
            While Not counter2 = ListBox7.Items.Count


                ListBox7.SelectedIndex = counter2 + 1
                Lwritetxt2.WriteLine(ListBox7.SelectedItem)

                counter2 = counter2 + 1

            End While
        Catch ex As Exception
            Lwritetxt2.Close()
            ListBox7.SelectedIndex = fp2
            ListBox7.SelectedIndex = "0"
        End Try
        MsgBox("Part 3 saved")
    End Sub



    ''' <summary>
    ''' Part-4 save: the same two passes with ListBox4 to Playlist4.txt and TextBox4 through
    ''' ListBox9 to time4.txt.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim counter As Integer = -1
        Dim Lwritetxt As StreamWriter
        Dim fp%
        'create/open a file to write
        Lwritetxt = New StreamWriter("D:\channelHD\Videoad\Playlist4.txt")
        fp = ListBox4.SelectedIndex

        Try
            While Not counter = ListBox4.Items.Count


                ListBox4.SelectedIndex = counter + 1
                Lwritetxt.WriteLine(ListBox4.SelectedItem)

                counter = counter + 1

            End While
        Catch ex As Exception
            Lwritetxt.Close()
            ListBox4.SelectedIndex = fp
        End Try
        ListBox9.Items.Clear()
        ListBox9.Items.Add(TextBox4.Text)
        Dim counter2 As Integer = -1
        Dim Lwritetxt2 As StreamWriter
        Dim fp2%
        'create/open a file to write
        Lwritetxt2 = New StreamWriter("D:\channelHD\Videoad\time4.txt")
        fp2 = ListBox9.SelectedIndex

        Try
            While Not counter2 = ListBox9.Items.Count


                ListBox9.SelectedIndex = counter2 + 1
                Lwritetxt2.WriteLine(ListBox9.SelectedItem)

                counter2 = counter2 + 1

            End While
        Catch ex As Exception
            Lwritetxt2.Close()
            ListBox9.SelectedIndex = fp2
            ListBox9.SelectedIndex = "0"
        End Try
        MsgBox("Part 4 saved")
    End Sub

    ''' <summary>
    ''' Part-4 browse: appends to ListBox4 and enables its save button, Button11.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Button11.Enabled = True
        Dim OpenFileDialog1 As New OpenFileDialog
        OpenFileDialog1 = New OpenFileDialog
        OpenFileDialog1.Title = "Video Ad"
        OpenFileDialog1.InitialDirectory = "d:\channelHD\Videoad\"
        OpenFileDialog1.Filter = "Video Files(*.dat)|*.dat|Video Files(*.vob)|*.vob|Video Files(*.mp4)|*.mp4|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(.mpeg)|.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.webm)|*.webm"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox25.Text = OpenFileDialog1.FileName
            ListBox4.Items.Add(TextBox25.Text)
            ListBox4.SelectedIndex += 1
        End If
    End Sub

    ''' <summary>
    ''' Assigning the selected path to URL loads it into the first preview player; the next three
    ''' handlers do the same for parts 2 to 4.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        AxWindowsMediaPlayer2.URL = ListBox2.SelectedItem
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        AxWindowsMediaPlayer3.URL = ListBox3.SelectedItem
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        AxWindowsMediaPlayer4.URL = ListBox4.SelectedItem
    End Sub

    ''' <summary>
    ''' Removes the selected path and reselects the first remaining item. When the last item goes,
    ''' index 0 is out of range, so the Catch clears the selection instead. Button2 is enabled so
    ''' the edit can be saved.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Button2.Enabled = True
        Try
            ListBox1.Items.Remove(ListBox1.SelectedItem)
            ListBox1.SelectedIndex = "0"
        Catch ex As Exception
            ListBox1.Items.Remove(ListBox1.SelectedItem)
            ListBox1.SelectedIndex = "-1"
        End Try

    End Sub

    ''' <summary>
    ''' Returns to frmmain3 and closes this form; Button4, Button7 and Button10 do the same.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        frmmain3.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Part-2 remove, enabling Button5.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Button5.Enabled = True
        Try
            ListBox2.Items.Remove(ListBox2.SelectedItem)
            ListBox2.SelectedIndex = "0"
        Catch ex As Exception
            ListBox2.Items.Remove(ListBox2.SelectedItem)
            ListBox2.SelectedIndex = "-1"
        End Try

    End Sub

    ''' <summary>
    ''' Part-3 remove, enabling Button8.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Button8.Enabled = True
        Try
            ListBox3.Items.Remove(ListBox3.SelectedItem)
            ListBox3.SelectedIndex = "0"
        Catch ex As Exception
            ListBox3.Items.Remove(ListBox3.SelectedItem)
            ListBox3.SelectedIndex = "-1"
        End Try

    End Sub

    ''' <summary>
    ''' Part-4 remove, enabling Button11.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Button11.Enabled = True
        Try
            ListBox4.Items.Remove(ListBox4.SelectedItem)
            ListBox4.SelectedIndex = "0"
        Catch ex As Exception
            ListBox4.Items.Remove(ListBox4.SelectedItem)
            ListBox4.SelectedIndex = "-1"
        End Try

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        frmmain3.Show()
        Me.Close()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        frmmain3.Show()
        Me.Close()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        frmmain3.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The schedule screen is simply closed, while the song and film screens first have their lists
    ''' written to their prev position folders. Each of these three branches then shows
    ''' EmerVideoScreen and starts its Timer1.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' The buttons are swapped before any screen check, so they change even when the label
        ' reads Advertisescreen or matches none of the cases.
        Button23.Enabled = True
        Button21.Enabled = False
        If PlayControl.Label1.Text = "schedulescreen" Then
            schedulescreen.Close()
            EmerVideoScreen.Show()
            ' Puts EmerVideoScreen's left edge at x = 1024 in screen coordinates, as in the other
            ' two branches.
            EmerVideoScreen.Left = 1024
            EmerVideoScreen.Timer1.Enabled = True
        End If
        If PlayControl.Label1.Text = "Songscreen" Then
            ' Reduces ListBox12 to one selected item, Label21's current text, so Ltpos.txt
            ' receives exactly that line.
            Songscreen.ListBox12.Items.Clear()
            Songscreen.ListBox12.Items.Add(Songscreen.Label21.Text)
            Songscreen.ListBox12.SelectedIndex = "0"

            ' ListBox10, ListBox11 and ListBox12 are written to Lfileno.txt, Lfname.txt and
            ' Ltpos.txt in the song folder, each with the same throw-terminated loop and selection
            ' restore.
            Dim counter As Integer = -1
            Dim Lwritetxt As StreamWriter
            Dim fp%
            'create/open a file to write
            Lwritetxt = New StreamWriter("D:\channelHD\song prev position\Lfileno.txt")
            fp = Songscreen.ListBox10.SelectedIndex

            Try
                While Not counter = Songscreen.ListBox10.Items.Count


                    Songscreen.ListBox10.SelectedIndex = counter + 1
                    Lwritetxt.WriteLine(Songscreen.ListBox10.SelectedItem)

                    counter = counter + 1

                End While
            Catch ex As Exception
                Lwritetxt.Close()
                Songscreen.ListBox10.SelectedIndex = fp
            End Try
            Dim counter2 As Integer = -1
            Dim Lwritetxt2 As StreamWriter
            Dim fp2%
            'create/open a file to write
            Lwritetxt2 = New StreamWriter("D:\channelHD\song prev position\Lfname.txt")
            fp2 = Songscreen.ListBox11.SelectedIndex

            Try
                While Not counter2 = Songscreen.ListBox11.Items.Count


                    Songscreen.ListBox11.SelectedIndex = counter2 + 1
                    Lwritetxt2.WriteLine(Songscreen.ListBox11.SelectedItem)

                    counter2 = counter2 + 1

                End While
            Catch ex As Exception
                Lwritetxt2.Close()
                Songscreen.ListBox11.SelectedIndex = fp2
            End Try

            Dim counter3 As Integer = -1
            Dim Lwritetxt3 As StreamWriter
            Dim fp3%
            'create/open a file to write
            Lwritetxt3 = New StreamWriter("D:\channelHD\song prev position\Ltpos.txt")
            fp3 = Songscreen.ListBox12.SelectedIndex

            Try
                While Not counter3 = Songscreen.ListBox12.Items.Count


                    Songscreen.ListBox12.SelectedIndex = counter3 + 1
                    Lwritetxt3.WriteLine(Songscreen.ListBox12.SelectedItem)

                    counter3 = counter3 + 1

                End While
            Catch ex As Exception
                Lwritetxt3.Close()
                Songscreen.ListBox12.SelectedIndex = fp3
            End Try
            ' Songscreen closes only after all three writers have been closed in their Catch
            ' blocks, so the files are written before EmerVideoScreen appears.
            Songscreen.Close()
            EmerVideoScreen.Show()
            EmerVideoScreen.Left = 1024
            EmerVideoScreen.Timer1.Enabled = True
        End If
        If PlayControl.Label1.Text = "Filmscreen" Then
            ' Film counterpart: Label21's text becomes the sole selected ListBox6 item. ListBox3,
            ' ListBox4, ListBox5 and ListBox6 then go to Llname.txt, Lfileno.txt, Lfname.txt and
            ' Ltpos.txt in the film folder.
            Filmscreen.ListBox6.Items.Clear()
            Filmscreen.ListBox6.Items.Add(Filmscreen.Label21.Text)
            Filmscreen.ListBox6.SelectedIndex = "0"

            Dim counter As Integer = -1
            Dim Lwritetxt As StreamWriter
            Dim fp%
            'create/open a file to write
            Lwritetxt = New StreamWriter("D:\channelHD\film prev position\Llname.txt")
            fp = Filmscreen.ListBox3.SelectedIndex

            Try
                While Not counter = Filmscreen.ListBox3.Items.Count


                    Filmscreen.ListBox3.SelectedIndex = counter + 1
                    Lwritetxt.WriteLine(Filmscreen.ListBox3.SelectedItem)

                    counter = counter + 1

                End While
            Catch ex As Exception
                Lwritetxt.Close()
                Filmscreen.ListBox3.SelectedIndex = fp
            End Try
            Dim counter2 As Integer = -1
            Dim Lwritetxt2 As StreamWriter
            Dim fp2%
            'create/open a file to write
            Lwritetxt2 = New StreamWriter("D:\channelHD\film prev position\Lfileno.txt")
            fp2 = Filmscreen.ListBox4.SelectedIndex

            Try
                While Not counter2 = Filmscreen.ListBox4.Items.Count


                    Filmscreen.ListBox4.SelectedIndex = counter2 + 1
                    Lwritetxt2.WriteLine(Filmscreen.ListBox4.SelectedItem)

                    counter2 = counter2 + 1

                End While
            Catch ex As Exception
                Lwritetxt2.Close()
                Filmscreen.ListBox4.SelectedIndex = fp2
            End Try

            Dim counter3 As Integer = -1
            Dim Lwritetxt3 As StreamWriter
            Dim fp3%
            'create/open a file to write
            Lwritetxt3 = New StreamWriter("D:\channelHD\film prev position\Lfname.txt")
            fp3 = Filmscreen.ListBox5.SelectedIndex

            Try
                While Not counter3 = Filmscreen.ListBox5.Items.Count


                    Filmscreen.ListBox5.SelectedIndex = counter3 + 1
                    Lwritetxt3.WriteLine(Filmscreen.ListBox5.SelectedItem)

                    counter3 = counter3 + 1

                End While
            Catch ex As Exception
                Lwritetxt3.Close()
                Filmscreen.ListBox5.SelectedIndex = fp3
            End Try

            Dim counter4 As Integer = -1
            Dim Lwritetxt4 As StreamWriter
            Dim fp4%
            'create/open a file to write
            Lwritetxt4 = New StreamWriter("D:\channelHD\film prev position\Ltpos.txt")
            fp4 = Filmscreen.ListBox6.SelectedIndex

            Try
                While Not counter4 = Filmscreen.ListBox6.Items.Count


                    Filmscreen.ListBox6.SelectedIndex = counter4 + 1
                    Lwritetxt4.WriteLine(Filmscreen.ListBox6.SelectedItem)

                    counter4 = counter4 + 1

                End While
            Catch ex As Exception
                Lwritetxt4.Close()
                Filmscreen.ListBox6.SelectedIndex = fp4
            End Try
            ' As in the song branch, the screen closes after its four files are written.
            Filmscreen.Close()
            EmerVideoScreen.Show()
            EmerVideoScreen.Left = 1024
            EmerVideoScreen.Timer1.Enabled = True
        End If
        ' A running advertisement is left as it is; only a message appears and no file is written.
        If PlayControl.Label1.Text = "Advertisescreen" Then
            MsgBox("Please play Emergency video After Video Advertisement")
        End If
    End Sub

    ''' <summary>
    ''' Goes back to PlayControl rather than frmmain3.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        PlayControl.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Repeats Button2's save of ListBox1 to Playlist1.txt, including the exception-ended loop;
    ''' Button21 enables this button.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Dim counter As Integer = -1
        Dim Lwritetxt As StreamWriter
        Dim fp%
        'create/open a file to write
        Lwritetxt = New StreamWriter("D:\channelHD\Emergency video\Playlist1.txt")
        fp = ListBox1.SelectedIndex

        Try
            While Not counter = ListBox1.Items.Count


                ListBox1.SelectedIndex = counter + 1
                Lwritetxt.WriteLine(ListBox1.SelectedItem)

                counter = counter + 1

            End While
        Catch ex As Exception
            Lwritetxt.Close()
            ListBox1.SelectedIndex = fp
        End Try
        MsgBox("Emergency video saved")
    End Sub
End Class
