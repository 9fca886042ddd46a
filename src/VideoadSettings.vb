Imports System.IO
Public Class VideoadSettings

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' TimeOfDay is turned into text by the implicit Date to String conversion. With the
        ' designer's default 100 ms interval the clock refreshes several times a second.
        Label3.Text = TimeOfDay
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Button2.Enabled = True
        Dim wb As New OpenFileDialog
        wb = New OpenFileDialog()
        wb.Multiselect = True
        wb.Title = "Video Ad"
        wb.InitialDirectory = "d:\channelHD\Videoad\"
        wb.Filter = "Video Files(*.mp4)|*.mp4|Video Files(*.dat)|*.dat|Video Files(*.vob)|*.vob|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(.mpeg)|.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.webm)|*.webm|All Files(*.*)|*.*"
        If wb.ShowDialog() = DialogResult.OK Then
            For Each f As String In wb.FileNames
                TextBox25.Text = f   'File name
                ListBox1.Items.Add(TextBox25.Text)    'Add to the list
            Next
            ' Moves the selection one step down, or to the first item if none was selected. The
            ' change loads that clip into the preview. It lands on the new item only when the last
            ' item, or nothing in an empty list, was selected before.
            ListBox1.SelectedIndex += 1
        End If
    End Sub

    Private Sub ListBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.Click

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
    End Sub

    ''' <summary>
    ''' Saves part 1 together with the break screen and its stay time. The Save buttons of the other
    ''' parts write only their own playlist and time file.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim x As Integer = -1 'This is to get the first auto-play item
        Dim h As Integer
        Dim a As Integer

        '******saving playlist
        Dim sw As New StreamWriter("D:\channelHD\Videoad\Playlist1.txt")
        a = ListBox1.SelectedIndex 'To save a users current selected auto-play index

        Try
            ' This loop has no normal exit. Once x reaches Count - 1, setting SelectedIndex to
            ' Count throws, and the Catch below is the only place the writer is closed and the
            ' file flushed. With an empty list the first assignment throws at once, so
            ' Playlist1.txt is left empty.
            While x <> ListBox1.Items.Count
                ' Each step changes the selection. That fires ListBox1_SelectedIndexChanged and
                ' loads the clip into the preview player, so saving steps the player through every
                ' clip in turn.
                ListBox1.SelectedIndex = x + 1
                sw.WriteLine(ListBox1.SelectedItem)
                x = x + 1
            End While
        Catch ex As Exception
            sw.Close()
            ' Putting back the saved index fires SelectedIndexChanged again, so the preview ends
            ' on the clip that was selected before saving.
            ListBox1.SelectedIndex = a
        End Try

        'Storing Timer for auto play part 1
        ListBox5.Items.Clear() 'Stores the location of the item in to a textfile so it can be retrieved 
        ListBox5.Items.Add(TextBox5.Text) ' When the application start running
        Dim g As Integer = -1 'This is to get the first auto-play item
        Dim w As New StreamWriter("D:\channelHD\Videoad\time1.txt")
        h = ListBox5.SelectedIndex 'To save a users current selected auto-play index

        Try
            ' This loop also ends only by the exception. time1.txt gets exactly one line, the text
            ' of TextBox5 as typed.
            While g <> ListBox5.Items.Count
                ListBox5.SelectedIndex = g + 1
                w.WriteLine(ListBox5.SelectedItem)
                g = g + 1
            End While
        Catch ex As Exception
            w.Close()
            ListBox5.SelectedIndex = h
            ListBox5.SelectedIndex = 0
        End Try
        'Storing screen of break time list item
        ListBox8.Items.Clear() 'Stores the location of the item in to a textfile so it can be retrieved 
        ' ListBox8 is cleared first, so screen.txt always holds just the one path in TextBox1,
        ' however many images were picked with Change.
        ListBox8.Items.Add(TextBox1.Text) ' When the application start running
        Dim p As Integer = -1 'This is to get the first auto-play item
        Dim q As New StreamWriter("D:\channelHD\breack screen\screen.txt")
        Dim s As Integer = ListBox8.SelectedIndex 'To save a users current selected auto-play index

        Try
            While p <> ListBox8.Items.Count
                ListBox8.SelectedIndex = p + 1
                q.WriteLine(ListBox8.SelectedItem)
                p = p + 1
            End While
        Catch ex As Exception
            q.Close()
            ListBox8.SelectedIndex = s
            ListBox8.SelectedIndex = 0
        End Try
        'Storing stay time of break screen list item
        ListBox10.Items.Clear() 'Stores the location of the item in to a textfile so it can be retrieved 
        ' staytime.txt likewise gets one line, the seconds typed in TextBox6, written as they
        ' stand.
        ListBox10.Items.Add(TextBox6.Text) ' When the application start running
        Dim u As Integer = -1 'This is to get the first auto-play item
        Dim v As New StreamWriter("D:\channelHD\breack screen\staytime.txt")
        Dim y As Integer = ListBox10.SelectedIndex 'To save a users current selected auto-play index

        Try
            While u <> ListBox10.Items.Count
                ListBox10.SelectedIndex = u + 1
                v.WriteLine(ListBox10.SelectedItem)
                u = u + 1
            End While
        Catch ex As Exception
            v.Close()
            ListBox10.SelectedIndex = y
            ListBox10.SelectedIndex = 0
        End Try

        MsgBox("Part 1, scrren and stay time  saved")

    End Sub


    ''' <summary>
    ''' Every file read here must already exist, or the StreamReader constructor throws and the form
    ''' does not load. The paths must match the ones the Save buttons write, including the folder
    ''' spelled "breack screen".
    ''' </summary>
    Private Sub VideoadSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim Playlist As New StreamReader("D:\channelHD\Videoad\Playlist1.txt")
        While Playlist.Peek > -1
            ListBox1.Items.Add(Playlist.ReadLine) ' Reads the line of list item from the text file
        End While
        Playlist.Close()
        ' A playlist left empty keeps index -1, so no clip is loaded into the preview.
        If ListBox1.Items.Count = 0 Then

            ListBox1.SelectedIndex = "-1"
        Else
            ListBox1.SelectedIndex = "0"
        End If


        'reading the time part 1
        Dim gr As New StreamReader("D:\channelHD\Videoad\time1.txt")
        While gr.Peek > -1
            ListBox5.Items.Add(gr.ReadLine) ' Reads the line of list item from the text file
        End While
        gr.Close()
        ' time1.txt must hold at least one line; on an empty file index 0 is out of range and this
        ' throws. The string "0" is converted to Integer implicitly.
        ListBox5.SelectedIndex = "0"
        ' Only the first line of the file is used, as the value shown for editing.
        TextBox5.Text = ListBox5.Text
        'reading the screen part 1
        Dim hr As New StreamReader("D:\channelHD\breack screen\screen.txt")
        While hr.Peek > -1
            ListBox8.Items.Add(hr.ReadLine) ' Reads the line of list item from the text file
        End While
        hr.Close()
        ' screen.txt must hold at least one line, or this throws.
        ListBox8.SelectedIndex = "0"
        TextBox1.Text = ListBox8.Text
        'reading the stay time part 1
        Dim tr As New StreamReader("D:\channelHD\breack screen\staytime.txt")
        While tr.Peek > -1
            ListBox10.Items.Add(tr.ReadLine) ' Reads the line of list item from the text file
        End While
        tr.Close()
        ' staytime.txt must hold at least one line, or this throws.
        ListBox10.SelectedIndex = "0"
        TextBox6.Text = ListBox10.Text

        '*****************Part 2************************
        '****************************display

        Dim Pl As New StreamReader("D:\channelHD\Videoad\Playlist2.txt") ' Declaring a read on the desired text file
        While Pl.Peek > -1
            ListBox2.Items.Add(Pl.ReadLine) ' Reads the line of list item from the text file
        End While
        Pl.Close()
        If ListBox2.Items.Count = 0 Then

            ListBox2.SelectedIndex = "-1"
        Else
            ListBox2.SelectedIndex = "0"
        End If


        'reading the time part 2
        Dim tim As New StreamReader("D:\channelHD\Videoad\time2.txt")
        While tim.Peek > -1
            ListBox6.Items.Add(tim.ReadLine) ' Reads the line of list item from the text file
        End While
        tim.Close()
        ' time2.txt must hold at least one line, or this throws.
        ListBox6.SelectedIndex = "0"
        TextBox2.Text = ListBox6.Text
        '------------------------------------

        '*****************Part 3************************
        '****************************display

        Dim Pla As New StreamReader("D:\channelHD\Videoad\Playlist3.txt") ' Declaring a read on the desired text file
        While Pla.Peek > -1
            ListBox3.Items.Add(Pla.ReadLine) ' Reads the line of list item from the text file
        End While
        Pla.Close()
        If ListBox3.Items.Count = 0 Then

            ListBox3.SelectedIndex = "-1"
        Else
            ListBox3.SelectedIndex = "0"
        End If
        'reading the time part 3
        Dim time3 As New StreamReader("D:\channelHD\Videoad\time3.txt")
        While time3.Peek > -1
            ListBox7.Items.Add(time3.ReadLine) ' Reads the line of list item from the text file
        End While
        time3.Close()
        ' time3.txt must hold at least one line, or this throws.
        ListBox7.SelectedIndex = "0"
        TextBox3.Text = ListBox7.Text
        '------------------------------
        '*****************Part 4************************
        '****************************display

        Dim Play As New StreamReader("D:\channelHD\Videoad\Playlist4.txt") ' Declaring a read on the desired text file
        While Play.Peek > -1
            ListBox4.Items.Add(Play.ReadLine) ' Reads the line of list item from the text file
        End While
        Play.Close()
        If ListBox4.Items.Count = 0 Then

            ListBox4.SelectedIndex = "-1"
        Else
            ListBox4.SelectedIndex = "0"
        End If

        'reading the time part 4
        Dim time4 As New StreamReader("D:\channelHD\Videoad\time4.txt")
        While time4.Peek > -1
            ListBox9.Items.Add(time4.ReadLine) ' Reads the line of list item from the text file
        End While
        time4.Close()
        ' time4.txt must hold at least one line, or this throws.
        ListBox9.SelectedIndex = "0"
        TextBox4.Text = ListBox9.Text
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Button8.Enabled = True
        Dim wb As New OpenFileDialog
        wb = New OpenFileDialog()
        wb.Multiselect = True
        wb.Title = "Video Ad"
        wb.InitialDirectory = "d:\channelHD\Videoad\"
        wb.Filter = "Video Files(*.mp4)|*.mp4|Video Files(*.dat)|*.dat|Video Files(*.vob)|*.vob|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(.mpeg)|.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.webm)|*.webm|All Files(*.*)|*.*"
        If wb.ShowDialog() = DialogResult.OK Then
            For Each f As String In wb.FileNames
                TextBox25.Text = f   'File name
                ListBox3.Items.Add(TextBox25.Text)    'Add to the list
            Next
            ListBox3.SelectedIndex += 1
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Button5.Enabled = True
        Dim wb As New OpenFileDialog
        wb = New OpenFileDialog()
        wb.Multiselect = True
        wb.Title = "Video Ad"
        wb.InitialDirectory = "d:\channelHD\Videoad\"
        wb.Filter = "Video Files(*.mp4)|*.mp4|Video Files(*.dat)|*.dat|Video Files(*.vob)|*.vob|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(.mpeg)|.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.webm)|*.webm|All Files(*.*)|*.*"
        If wb.ShowDialog() = DialogResult.OK Then
            For Each f As String In wb.FileNames
                TextBox25.Text = f   'File name
                ListBox2.Items.Add(TextBox25.Text)    'Add to the list
            Next
            ListBox2.SelectedIndex += 1
        End If
    End Sub

    ''' <summary>
    ''' Saves part 2 only: Playlist2.txt and time2.txt.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim x As Integer = -1 'This is to get the first auto-play item
        Dim h As Integer
        Dim a As Integer

        '******saving playlist
        Dim sw As New StreamWriter("D:\channelHD\Videoad\Playlist2.txt")
        a = ListBox2.SelectedIndex 'To save a users current selected auto-play index

        Try
            ' Ends only by the exception, as in part 1; the Catch closes the file.
            While x <> ListBox2.Items.Count
                ListBox2.SelectedIndex = x + 1
                sw.WriteLine(ListBox2.SelectedItem)
                x = x + 1
            End While
        Catch ex As Exception
            sw.Close()
            ListBox2.SelectedIndex = a
        End Try

        'Storing Timer for auto play part 2
        ListBox6.Items.Clear() 'Stores the location of the item in to a textfile so it can be retrieved 
        ListBox6.Items.Add(TextBox2.Text) ' When the application start running
        Dim g As Integer = -1 'This is to get the first auto-play item
        Dim w As New StreamWriter("D:\channelHD\Videoad\time2.txt")
        a = ListBox6.SelectedIndex 'To save a users current selected auto-play index

        Try
            ' time2.txt gets one line, the text of TextBox2 as typed.
            While g <> ListBox6.Items.Count
                ListBox6.SelectedIndex = g + 1
                w.WriteLine(ListBox6.SelectedItem)
                g = g + 1
            End While
        Catch ex As Exception
            w.Close()
            ListBox6.SelectedIndex = a
            ListBox6.SelectedIndex = 0
        End Try

        MsgBox("Part 2 saved")

    End Sub

    ''' <summary>
    ''' Saves part 3 only: Playlist3.txt and time3.txt.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim x As Integer = -1 'This is to get the first auto-play item
        Dim h As Integer
        Dim a As Integer

        '******saving playlist
        Dim sw As New StreamWriter("D:\channelHD\Videoad\Playlist3.txt")
        a = ListBox3.SelectedIndex 'To save a users current selected auto-play index

        Try
            ' Ends only by the exception, as in part 1; the Catch closes the file.
            While x <> ListBox3.Items.Count
                ListBox3.SelectedIndex = x + 1
                sw.WriteLine(ListBox3.SelectedItem)
                x = x + 1
            End While
        Catch ex As Exception
            sw.Close()
            ListBox3.SelectedIndex = a
        End Try

        'Storing Timer for auto play part 3
        ListBox7.Items.Clear() 'Stores the location of the item in to a textfile so it can be retrieved 
        ListBox7.Items.Add(TextBox3.Text) ' When the application start running
        Dim g As Integer = -1 'This is to get the first auto-play item
        Dim w As New StreamWriter("D:\channelHD\Videoad\time3.txt")
        a = ListBox7.SelectedIndex 'To save a users current selected auto-play index

        Try
            ' time3.txt gets one line, the text of TextBox3 as typed.
            While g <> ListBox7.Items.Count
                ListBox7.SelectedIndex = g + 1
                w.WriteLine(ListBox7.SelectedItem)
                g = g + 1
            End While
        Catch ex As Exception
            w.Close()
            ListBox7.SelectedIndex = a
            ListBox7.SelectedIndex = 0
        End Try

        MsgBox("Part 3 saved")

    End Sub

    ''' <summary>
    ''' Saves part 4 only: Playlist4.txt and time4.txt.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim x As Integer = -1 'This is to get the first auto-play item
        Dim h As Integer
        Dim a As Integer

        '******saving playlist
        Dim sw As New StreamWriter("D:\channelHD\Videoad\Playlist4.txt")
        a = ListBox4.SelectedIndex 'To save a users current selected auto-play index

        Try
            ' Ends only by the exception, as in part 1; the Catch closes the file.
            While x <> ListBox4.Items.Count
                ListBox4.SelectedIndex = x + 1
                sw.WriteLine(ListBox4.SelectedItem)
                x = x + 1
            End While
        Catch ex As Exception
            sw.Close()
            ListBox4.SelectedIndex = a
        End Try

        'Storing Timer for auto play part 4
        ListBox9.Items.Clear() 'Stores the location of the item in to a textfile so it can be retrieved 
        ListBox9.Items.Add(TextBox4.Text) ' When the application start running
        Dim g As Integer = -1 'This is to get the first auto-play item
        Dim w As New StreamWriter("D:\channelHD\Videoad\time4.txt")
        a = ListBox9.SelectedIndex 'To save a users current selected auto-play index

        Try
            ' time4.txt gets one line, the text of TextBox4 as typed.
            While g <> ListBox9.Items.Count
                ListBox9.SelectedIndex = g + 1
                w.WriteLine(ListBox9.SelectedItem)
                g = g + 1
            End While
        Catch ex As Exception
            w.Close()
            ListBox9.SelectedIndex = a
            ListBox9.SelectedIndex = 0
        End Try

        MsgBox("Part 4 saved")

    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Button11.Enabled = True
        Dim wb As New OpenFileDialog
        wb = New OpenFileDialog()
        wb.Multiselect = True
        wb.Title = "Video Ad"
        wb.InitialDirectory = "d:\channelHD\Videoad\"
        wb.Filter = "Video Files(*.mp4)|*.mp4|Video Files(*.dat)|*.dat|Video Files(*.vob)|*.vob|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(.mpeg)|.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.webm)|*.webm|All Files(*.*)|*.*"
        If wb.ShowDialog() = DialogResult.OK Then
            For Each f As String In wb.FileNames
                TextBox25.Text = f   'File name
                ListBox4.Items.Add(TextBox25.Text)    'Add to the list
            Next
            ListBox4.SelectedIndex += 1
        End If
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Sets the URL directly, so a clip can be loaded again without changing the selection.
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

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Button2.Enabled = True
        Try
            ' Remove drops the first entry equal to the selected path, so with duplicate paths an
            ' earlier copy may be the one removed. Index 0 is then selected, which loads that clip
            ' into the preview.
            ListBox1.Items.Remove(ListBox1.SelectedItem)
            ListBox1.SelectedIndex = "0"
        Catch ex As Exception
            ' Reached when the list is now empty and index 0 cannot be selected, so the list is
            ' left with no selection.
            ListBox1.Items.Remove(ListBox1.SelectedItem)
            ListBox1.SelectedIndex = "-1"
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Shows the default instance of frmmain3 before closing this form.
        frmmain3.Show()
        Me.Close()
    End Sub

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

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Interval = 1000
        Timer2.Start()
    End Sub

    Public Sub AxWindowsMediaPlayer1_OpenStateChange(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_OpenStateChangeEvent) Handles AxWindowsMediaPlayer1.OpenStateChange
        ' 13 is the Windows Media Player open state for media opened, so durationString is read
        ' only once the clip is open.
        If e.newState = 13 Then
            Label15.Text = AxWindowsMediaPlayer1.currentMedia.durationString
        End If
    End Sub

    Public Sub AxWindowsMediaPlayer2_OpenStateChange(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_OpenStateChangeEvent) Handles AxWindowsMediaPlayer2.OpenStateChange
        If e.newState = 13 Then
            Label22.Text = AxWindowsMediaPlayer2.currentMedia.durationString
        End If
    End Sub

    Public Sub AxWindowsMediaPlayer3_OpenStateChange(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_OpenStateChangeEvent) Handles AxWindowsMediaPlayer3.OpenStateChange
        If e.newState = 13 Then
            Label24.Text = AxWindowsMediaPlayer3.currentMedia.durationString
        End If
    End Sub

    Public Sub AxWindowsMediaPlayer4_OpenStateChange(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_OpenStateChangeEvent) Handles AxWindowsMediaPlayer4.OpenStateChange
        If e.newState = 13 Then
            Label26.Text = AxWindowsMediaPlayer4.currentMedia.durationString
        End If
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        AxWindowsMediaPlayer2.URL = ListBox2.SelectedItem
    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        AxWindowsMediaPlayer3.URL = ListBox3.SelectedItem
    End Sub

    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged
        AxWindowsMediaPlayer4.URL = ListBox4.SelectedItem
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Button22.Enabled = True
        Dim wb As New OpenFileDialog
        wb = New OpenFileDialog()
        wb.Title = "Breack Back Screen"
        wb.InitialDirectory = "D:\channelHD\breack screen\"
        wb.Filter = "Image Files(*.png)|*.png|Image Files(*.jpg)|*.jpg"
        If wb.ShowDialog() = DialogResult.OK Then
            TextBox1.Text = wb.FileName   'File name
            ListBox8.Items.Add(TextBox1.Text)    'Add to the list
            ' Same step as for the playlists; ListBox8 has no selection handler, so nothing is
            ' previewed.
            ListBox8.SelectedIndex += 1
        End If
    End Sub

    Private Sub TextBox25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox25.TextChanged

    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged

    End Sub

    Private Sub ListBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox5.SelectedIndexChanged

    End Sub

    Private Sub AxWindowsMediaPlayer1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxWindowsMediaPlayer1.Enter

    End Sub
End Class
