Imports System.IO
Public Class songSettings

    ''' <summary>
    ''' Songsettingsdate shows this form first and sets Label9 to the day (1 to 31) after, and it
    ''' reuses the same instance for the next day, so the day's list is loaded here rather than in
    ''' Load. Playlist1.txt holds one media path a line in play order; line 1 of songname1.txt is
    ''' the programme title. A day whose files are missing starts empty.
    ''' </summary>
    Private Sub Label9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.TextChanged
        ListBox1.Items.Clear()
        TextBox1.Text = ""
        Try
            Dim w As New StreamReader("D:\channelHD\Songlist\Date" & Label9.Text & "\Playlist1.txt")
            Do While w.Peek > -1
                ' The shipped lists hold one blank line, which is no medium.
                Dim line As String = w.ReadLine
                If line <> "" Then ListBox1.Items.Add(line)
            Loop
            w.Close()
            Dim sr As New StreamReader("D:\channelHD\Songlist\Date" & Label9.Text & "\songname1.txt")
            TextBox1.Text = sr.ReadLine
            sr.Close()
        Catch ex As IOException
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim OpenFileDialog1 As New OpenFileDialog
        OpenFileDialog1.Title = "Song"
        OpenFileDialog1.Filter = "Video Files(*.dat)|*.dat|Video Files(*.vob)|*.vob|Video Files(*.mp4)|*.mp4|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(.mpeg)|.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.webm)|*.webm|All Files(*.*)|*.*"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ListBox1.Items.Add(OpenFileDialog1.FileName)
            ListBox1.SelectedIndex = ListBox1.Items.Count - 1
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ListBox1.SelectedIndex > -1 Then
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
        End If
    End Sub

    ''' <summary>
    ''' Writes the day's files that Songscreen reads. songname1.txt always gets its one line, as
    ''' Songscreen selects its first line even when the title is empty.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        My.Computer.FileSystem.CreateDirectory("D:\channelHD\Songlist\Date" & Label9.Text)
        Dim w As New StreamWriter("D:\channelHD\Songlist\Date" & Label9.Text & "\Playlist1.txt")
        For Each item As Object In ListBox1.Items
            w.WriteLine(item)
        Next
        w.Close()
        Dim sw As New StreamWriter("D:\channelHD\Songlist\Date" & Label9.Text & "\songname1.txt")
        sw.WriteLine(TextBox1.Text)
        sw.Close()
        MsgBox("Song list saved")
    End Sub

    ''' <summary>
    ''' Back to the calendar, which hid itself and waits for the next day.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Songsettingsdate.Show()
        Me.Close()
    End Sub
End Class
