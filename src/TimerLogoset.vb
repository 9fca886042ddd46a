Imports System.IO
''' <summary>
''' Settings form for the timer logo that clockDigital reads from the timer Ad folder: the clip list
''' (timer Ad.txt), mute (sound.txt, a CheckState number) and the logo size (Logowidth.txt,
''' Logoheight.txt). ClockSettings' Timer Logo button shows it with Button4 (Update) and Button5
''' (Exit) made visible.
''' </summary>
Public Class TimerLogoset

    Private Sub TimerLogoset_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load expects every file to exist, as clockDigital does.
        Dim r As New StreamReader("D:\channelHD\timer Ad\timer Ad.txt")
        While r.Peek > -1
            ListBox1.Items.Add(r.ReadLine())
        End While
        r.Close()
        Dim r2 As New StreamReader("D:\channelHD\timer Ad\sound.txt")
        CheckBox2.CheckState = r2.ReadLine()
        r2.Close()
        Dim r3 As New StreamReader("D:\channelHD\timer Ad\Logowidth.txt")
        TextBox5.Text = r3.ReadLine()
        r3.Close()
        Dim r4 As New StreamReader("D:\channelHD\timer Ad\Logoheight.txt")
        TextBox6.Text = r4.ReadLine()
        r4.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim phile As String
        Dim open As New OpenFileDialog
        open.Multiselect = True
        open.Title = "Timer Logo"
        open.InitialDirectory = "D:\channelHD\timer Ad\"
        open.Filter = "Video Files(*.mp4)|*.mp4|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.3gp)|*.3gp|Video Files(*.webm)|*.webm|All Files(*.*)|*.*"
        If open.ShowDialog = Windows.Forms.DialogResult.OK Then
            For Each phile In open.FileNames
                ListBox1.Items.Add(phile)
            Next
            ListBox1.SelectedIndex = ListBox1.Items.Count - 1
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' The selected clip plays in the preview.
        AxWindowsMediaPlayer1.URL = ListBox1.Text
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ListBox1.Items.Remove(ListBox1.SelectedItem)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        AxWindowsMediaPlayer1.Ctlcontrols.play()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        AxWindowsMediaPlayer1.Ctlcontrols.stop()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        AxWindowsMediaPlayer1.settings.mute = CheckBox2.Checked
    End Sub

    ''' <summary>
    ''' Writes the four files clockDigital reads when it opens; clockDigital selects the first line
    ''' of each, so the clip list needs at least one clip.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim file As New System.IO.StreamWriter("D:\channelHD\timer Ad\timer Ad.txt")
        For Each item As String In ListBox1.Items
            file.WriteLine(item)
        Next
        file.Close()
        ' The number, 0 or 1, as clockDigital's Timer5 turns it back into a CheckState.
        Dim file2 As New System.IO.StreamWriter("D:\channelHD\timer Ad\sound.txt")
        file2.WriteLine(CInt(CheckBox2.CheckState))
        file2.Close()
        Dim file3 As New System.IO.StreamWriter("D:\channelHD\timer Ad\Logowidth.txt")
        file3.WriteLine(TextBox5.Text)
        file3.Close()
        Dim file4 As New System.IO.StreamWriter("D:\channelHD\timer Ad\Logoheight.txt")
        file4.WriteLine(TextBox6.Text)
        file4.Close()
        MsgBox("Timer Logo Updated")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Stops the preview before handing back to PlayControl, as ChanelLogoset's Exit does.
        AxWindowsMediaPlayer1.Ctlcontrols.stop()
        PlayControl.Show()
        Me.Close()
    End Sub
End Class
