' Edits and plays the emergency video list and three further ad playlists. Each list is kept as a
' text file with one path per line, and parts 2 to 4 also keep a time value in a companion file.
' On load, each playlist file fills its list box and each time file fills a second list box whose
' first line is copied into a text box. Add buttons append a file chosen in a dialog, remove
' buttons drop the selected entry, and save buttons rewrite the files from the list boxes.
' Emergency playback runs in order: Timer1 starts the first entry and hands off to Timer2, which
' advances whenever the player stops and, after the last entry, returns to the screen named in
' PlayControl.Label1.
Imports System.IO
Public Class EmerVideoScreen

    ''' <summary>
    ''' Starts emergency playback from the top of ListBox1. The string "0" converts to index 0 and
    ''' the player gets that path. Timer2 then takes over the polling while Timer1 disables itself,
    ''' so this start runs once per enable.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ListBox1.SelectedIndex = "0"

        AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
        Timer2.Enabled = True
        Timer2.Start()
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Appends a chosen video to the emergency list and enables the save button, since the list now
    ''' differs from Playlist1.txt. The path passes through TextBox25, which all four add handlers
    ''' share.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Button2.Enabled = True

        Dim fdlg As New OpenFileDialog

        fdlg = New OpenFileDialog
        fdlg.Title = "Video Ad"
        fdlg.InitialDirectory = "d:\channelHD\Videoad\"
        fdlg.Filter = "Video Files(*.dat)|*.dat|Video Files(*.vob)|*.vob|Video Files(*.mp4)|*.mp4|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(.mpeg)|.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.webm)|*.webm"
        If fdlg.ShowDialog = DialogResult.OK Then
            TextBox25.Text = fdlg.FileName
            ListBox1.Items.Add(TextBox25.Text)
            ' Moves the selection one step forward. With 3 entries and index 2 selected, the new
            ' item lands at index 3 and becomes selected; with index 0 selected, index 1 becomes
            ' selected instead; no selection (-1) becomes 0.
            ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Rewrites Playlist1.txt from ListBox1, one path per line, by moving the selection through
    ''' every index and writing each selected item.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Idx As Integer = -1
        Dim SelectedItem As Integer
        Dim writer1 As New StreamWriter("D:\channelHD\Emergency video\Playlist1.txt")
        SelectedItem = ListBox1.SelectedIndex
        Try
            ' The loop only ends by exception. For 3 items, Idx runs -1, 0, 1, 2 and writes
            ' indexes 0 to 2, then selecting index 3 throws ArgumentOutOfRangeException. An empty
            ' list throws on the first pass and leaves an empty file.
            Do Until Idx = ListBox1.Items.Count
                ListBox1.SelectedIndex = Idx + 1
                writer1.WriteLine(ListBox1.SelectedItem)
                Idx += 1
            Loop
        Catch ex As Exception
            ' The Catch is where the writer is closed, which flushes the written lines to disk,
            ' and where the selection held before the loop is put back.
            writer1.Close()
            ListBox1.SelectedIndex = SelectedItem
        End Try
        MsgBox("Emergency video saved")
    End Sub

    ''' <summary>
    ''' Fills the four playlist boxes and their time boxes from fixed files under D:\channelHD,
    ''' closing each reader before the next file is opened. Peek returns -1 at the end of the
    ''' stream, so every line, blank ones included, becomes an item.
    ''' </summary>
    Private Sub VideoadSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim reader As New StreamReader("D:\channelHD\Emergency video\Playlist1.txt")
        Do While reader.Peek > -1
            ListBox1.Items.Add(reader.ReadLine)
        Loop
        reader.Close()
        ' Chooses between the first entry and no selection for the loaded list. The strings "0"
        ' and "-1" convert to the integers 0 and -1.
        If ListBox1.Text = "" Then
            ListBox1.SelectedIndex = "-1"
        Else
            ListBox1.SelectedIndex = "0"
        End If
        Dim reader1 As New StreamReader("D:\channelHD\Videoad\time1.txt")
        Do While reader1.Peek > -1
            ListBox5.Items.Add(reader1.ReadLine)
        Loop
        reader1.Close()
        ' Only the first line of time1.txt is shown, copied into TextBox5 as its editable value.
        ListBox5.SelectedIndex = "0"
        TextBox5.Text = ListBox5.Text

        Dim reader2 As New StreamReader("D:\channelHD\Videoad\Playlist2.txt")
        Do While reader2.Peek > -1
            ListBox2.Items.Add(reader2.ReadLine)
        Loop
        reader2.Close()
        If ListBox2.Text = "" Then
            ListBox2.SelectedIndex = "-1"
        Else
            ListBox2.SelectedIndex = "0"
        End If
        Dim reader3 As New StreamReader("D:\channelHD\Videoad\time2.txt")
        Do While reader3.Peek > -1
            ListBox6.Items.Add(reader3.ReadLine)
        Loop
        reader3.Close()
        ListBox6.SelectedIndex = "0"
        TextBox2.Text = ListBox6.Text
        Dim reader4 As New StreamReader("D:\channelHD\Videoad\Playlist3.txt")
        Do While reader4.Peek > -1
            ListBox3.Items.Add(reader4.ReadLine)
        Loop
        reader4.Close()
        If ListBox3.Text = "" Then
            ListBox3.SelectedIndex = "-1"
        Else
            ListBox3.SelectedIndex = "0"
        End If
        Dim reader5 As New StreamReader("D:\channelHD\Videoad\time3.txt")
        Do While reader5.Peek > -1
            ListBox7.Items.Add(reader5.ReadLine)
        Loop
        reader5.Close()
        ListBox7.SelectedIndex = "0"
        TextBox3.Text = ListBox7.Text
        Dim reader6 As New StreamReader("D:\channelHD\Videoad\Playlist4.txt")
        Do While reader6.Peek > -1
            ListBox4.Items.Add(reader6.ReadLine)
        Loop
        reader6.Close()
        If ListBox4.Text = "" Then
            ListBox4.SelectedIndex = "-1"
        Else
            ListBox4.SelectedIndex = "0"
        End If
        Dim reader7 As New StreamReader("D:\channelHD\Videoad\time4.txt")
        Do While reader7.Peek > -1
            ListBox9.Items.Add(reader7.ReadLine)
        Loop
        reader7.Close()
        ListBox9.SelectedIndex = "0"
        TextBox4.Text = ListBox9.Text
    End Sub

    ''' <summary>
    ''' Same add flow as Button1, but the file goes to ListBox3 and the part 3 save button Button8
    ''' is enabled.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Button8.Enabled = True

        Dim fdlg As New OpenFileDialog

        fdlg = New OpenFileDialog
        fdlg.Title = "Video Ad"
        fdlg.InitialDirectory = "d:\channelHD\Videoad\"
        fdlg.Filter = "Video Files(*.dat)|*.dat|Video Files(*.vob)|*.vob|Video Files(*.mp4)|*.mp4|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(.mpeg)|.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.webm)|*.webm"
        If fdlg.ShowDialog = DialogResult.OK Then
            TextBox25.Text = fdlg.FileName
            ListBox3.Items.Add(TextBox25.Text)
            ListBox3.SelectedIndex = ListBox3.SelectedIndex + 1
        End If
    End Sub

    ''' <summary>
    ''' Same add flow as Button1, but the file goes to ListBox2 and the part 2 save button Button5
    ''' is enabled.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Button5.Enabled = True

        Dim fdlg As New OpenFileDialog

        fdlg = New OpenFileDialog
        fdlg.Title = "Video Ad"
        fdlg.InitialDirectory = "d:\channelHD\Videoad\"
        fdlg.Filter = "Video Files(*.dat)|*.dat|Video Files(*.vob)|*.vob|Video Files(*.mp4)|*.mp4|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(.mpeg)|.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.webm)|*.webm"
        If fdlg.ShowDialog = DialogResult.OK Then
            TextBox25.Text = fdlg.FileName
            ListBox2.Items.Add(TextBox25.Text)
            ListBox2.SelectedIndex = ListBox2.SelectedIndex + 1
        End If
    End Sub

    ''' <summary>
    ''' Saves part 2 in two stages: first the playlist to Playlist2.txt with the same throw-ended
    ''' loop as Button2, then the time value to time2.txt.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim Idx As Integer = -1
        Dim SelectedItem As Integer
        Dim writer1 As New StreamWriter("D:\channelHD\Videoad\Playlist2.txt")
        SelectedItem = ListBox2.SelectedIndex
        Try
            Do Until Idx = ListBox2.Items.Count
                ListBox2.SelectedIndex = Idx + 1
                writer1.WriteLine(ListBox2.SelectedItem)
                Idx += 1
            Loop
        Catch ex As Exception
            writer1.Close()
            ListBox2.SelectedIndex = SelectedItem
        End Try
        ' The time box is reduced to the single value now in TextBox2, so time2.txt receives
        ' exactly one line.
        ListBox6.Items.Clear()
        ListBox6.Items.Add(TextBox2.Text)
        Dim Ids As Integer = -1
        Dim writer2 As New StreamWriter("D:\channelHD\Videoad\time2.txt")
        Dim SelectedItems As Integer
        SelectedItems = ListBox6.SelectedIndex
        Try
            ' With one item, Ids of -1 writes index 0, then selecting index 1 throws and the Catch
            ' closes writer2.
            Do Until Ids = ListBox6.Items.Count
                ListBox6.SelectedIndex = Ids + 1
                writer2.WriteLine(ListBox6.SelectedItem)
                Ids += 1
            Loop
        Catch ex As Exception
            writer2.Close()
            ' After Clear the saved index is -1, so restoring it is at once replaced by selecting
            ' the single value at index 0.
            ListBox6.SelectedIndex = SelectedItems
            ListBox6.SelectedIndex = "0"
        End Try
        MsgBox("Part 2 saved")
    End Sub

    ''' <summary>
    ''' Saves part 3 the same way as Button5: ListBox3 goes to Playlist3.txt, then TextBox3 becomes
    ''' the one line of time3.txt.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim Idx As Integer = -1
        Dim SelectedItem As Integer
        Dim writer1 As New StreamWriter("D:\channelHD\Videoad\Playlist3.txt")
        SelectedItem = ListBox3.SelectedIndex
        Try
            Do Until Idx = ListBox3.Items.Count
                ListBox3.SelectedIndex = Idx + 1
                writer1.WriteLine(ListBox3.SelectedItem)
                Idx += 1
            Loop
        Catch ex As Exception
            writer1.Close()
            ListBox3.SelectedIndex = SelectedItem
        End Try
        ' TextBox3 replaces whatever time3.txt held, leaving ListBox7 with a single item.
        ListBox7.Items.Clear()
        ListBox7.Items.Add(TextBox3.Text)
        Dim Ids As Integer = -1
        Dim writer2 As New StreamWriter("D:\channelHD\Videoad\time3.txt")
        Dim SelectedItems As Integer
        SelectedItems = ListBox7.SelectedIndex
        Try
            Do Until Ids = ListBox7.Items.Count
                ListBox7.SelectedIndex = Ids + 1
                writer2.WriteLine(ListBox7.SelectedItem)
                Ids += 1
            Loop
        Catch ex As Exception
            writer2.Close()
            ListBox7.SelectedIndex = SelectedItems
            ListBox7.SelectedIndex = "0"
        End Try
        MsgBox("Part 3 saved")
    End Sub

    ''' <summary>
    ''' Saves part 4 the same way as Button5: ListBox4 goes to Playlist4.txt, then TextBox4 becomes
    ''' the one line of time4.txt. ListBox9 holds the time for this part.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim Idx As Integer = -1
        Dim SelectedItem As Integer
        Dim writer1 As New StreamWriter("D:\channelHD\Videoad\Playlist4.txt")
        SelectedItem = ListBox4.SelectedIndex
        Try
            Do Until Idx = ListBox4.Items.Count
                ListBox4.SelectedIndex = Idx + 1
                writer1.WriteLine(ListBox4.SelectedItem)
                Idx += 1
            Loop
        Catch ex As Exception
            writer1.Close()
            ListBox4.SelectedIndex = SelectedItem
        End Try
        ' TextBox4 replaces the earlier contents of time4.txt, leaving ListBox9 with a single
        ' item.
        ListBox9.Items.Clear()
        ListBox9.Items.Add(TextBox4.Text)
        Dim Ids As Integer = -1
        Dim writer2 As New StreamWriter("D:\channelHD\Videoad\time4.txt")
        Dim SelectedItems As Integer
        SelectedItems = ListBox9.SelectedIndex
        Try
            Do Until Ids = ListBox9.Items.Count
                ListBox9.SelectedIndex = Ids + 1
                writer2.WriteLine(ListBox9.SelectedItem)
                Ids += 1
            Loop
        Catch ex As Exception
            writer2.Close()
            ListBox9.SelectedIndex = SelectedItems
            ListBox9.SelectedIndex = "0"
        End Try
        MsgBox("Part 4 saved")
    End Sub

    ''' <summary>
    ''' Same add flow as Button1, but the file goes to ListBox4 and the part 4 save button Button11
    ''' is enabled.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Button11.Enabled = True
        Dim fdlg As New OpenFileDialog
        fdlg = New OpenFileDialog
        fdlg.Title = "Video Ad"
        fdlg.InitialDirectory = "d:\channelHD\Videoad\"
        fdlg.Filter = "Video Files(*.dat)|*.dat|Video Files(*.vob)|*.vob|Video Files(*.mp4)|*.mp4|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(.mpeg)|.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.webm)|*.webm"
        If fdlg.ShowDialog = DialogResult.OK Then
            TextBox25.Text = fdlg.FileName
            ListBox4.Items.Add(TextBox25.Text)
            ListBox4.SelectedIndex = ListBox4.SelectedIndex + 1
        End If
    End Sub

    ''' <summary>
    ''' Previews the selected emergency entry in the first player without starting the Timer2
    ''' sequence.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
    End Sub

    ''' <summary>
    ''' Previews the selected part 2 entry in its own player; Button15 and Button16 do the same for
    ''' parts 3 and 4.
    ''' </summary>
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
    ''' Removes the selected emergency entry and re-enables saving. Selecting index 0 throws when
    ''' the list has just become empty, and the Catch then leaves the selection at -1.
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
    ''' Shows frmmain3 before closing this form. Button4, Button7 and Button10 use the same pair of
    ''' steps.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        frmmain3.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Removes the selected part 2 entry and re-enables Button5. An emptied list falls into the
    ''' Catch and ends with no selection.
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
    ''' Removes the selected part 3 entry and re-enables Button8. An emptied list ends with no
    ''' selection.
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
    ''' Removes the selected part 4 entry and re-enables Button11. An emptied list ends with no
    ''' selection.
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
    ''' Polls the first player on each tick and moves to the next emergency entry once playback has
    ''' stopped. While the player is still playing, the tick only restarts the timer.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        Try
            Dim currentIndex As Integer
            currentIndex = ListBox1.SelectedIndex
            If AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                ' Past the last entry this assignment throws, which is how the end of the list is
                ' detected. For 4 entries, stopping on index 3 tries index 4.
                ListBox1.SelectedIndex = currentIndex + 1
                AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
                Timer2.Start()
            Else
                Timer2.Start()
            End If
        Catch ex As Exception
            ' When the player's URL still matches the selected entry, the list is finished. The
            ' selection resets and control returns to the screen named in PlayControl.Label1; that
            ' screen's own timer is enabled before this form closes.
            If AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem Then
                ListBox1.SelectedIndex = "-1"
                If PlayControl.Label1.Text = "schedulescreen" Then
                    schedulescreen.Show()
                    schedulescreen.Timer6.Enabled = True
                    Me.Close()
                End If
                If PlayControl.Label1.Text = "Songscreen" Then
                    Songscreen.Show()
                    Songscreen.Timer7.Enabled = True
                    Me.Close()
                End If

                If PlayControl.Label1.Text = "Filmscreen" Then
                    Filmscreen.Show()
                    Filmscreen.Timer7.Enabled = True
                    Me.Close()
                End If
                ' Stops polling. This runs whether or not Label1 names one of the three screens.
                Timer2.Enabled = False
            End If
        End Try

    End Sub

    Private Sub Button21_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
End Class
