Imports System.IO

''' <summary>
''' Film schedule of one day. filmsettings1 shows this form and then sets Label9 to the day (1-31);
''' the instance is reused, so the day is loaded when Label9 changes. For the day and the slot chosen
''' in ComboBox1 (the seven film slots) it edits what Filmscreen reads:
''' D:\channelHD\Filmlist\Date&lt;day&gt;\Playlist&lt;slot&gt;.txt (one media path a line, played in order)
''' and filmname&lt;slot&gt;.txt (line 1 the slot's film title).
''' </summary>
Public Class FilmDate1

    Private Sub FilmDate1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub Label9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.TextChanged
        LoadSlot()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        LoadSlot()
    End Sub

    Private Function DayFolder() As String
        Return "D:\channelHD\Filmlist\Date" & Label9.Text & "\"
    End Function

    ''' <summary>
    ''' Shows the chosen slot of the day. Nothing loads before filmsettings1 has set the day. The
    ''' data tree ships every day's fourteen files, as Filmscreen needs them all.
    ''' </summary>
    Private Sub LoadSlot()
        ListBox1.Items.Clear()
        TextBox1.Text = ""
        If Label9.Text = "" Or ComboBox1.Text = "" Then Exit Sub

        Dim reader As New StreamReader(DayFolder() & "Playlist" & ComboBox1.Text & ".txt")
        While reader.Peek() > -1
            ListBox1.Items.Add(reader.ReadLine())
        End While
        reader.Close()
        Dim reader1 As New StreamReader(DayFolder() & "filmname" & ComboBox1.Text & ".txt")
        If reader1.Peek() > -1 Then TextBox1.Text = reader1.ReadLine()
        reader1.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OpenFileDialog1.Title = "Film"
        OpenFileDialog1.Filter = "Video Files(*.dat)|*.dat|Video Files(*.vob)|*.vob|Video Files(*.mp4)|*.mp4|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(.mpeg)|.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.webm)|*.webm|All Files(*.*)|*.*"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ListBox1.Items.AddRange(OpenFileDialog1.FileNames)
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ListBox1.SelectedIndex > -1 Then ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Writes the slot's two files. Filmscreen selects line 1 of filmname&lt;slot&gt;.txt, so the title
    ''' line is written even when it is empty.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim writer As New StreamWriter(DayFolder() & "Playlist" & ComboBox1.Text & ".txt")
        For Each item As Object In ListBox1.Items
            writer.WriteLine(item)
        Next
        writer.Close()
        Dim writer1 As New StreamWriter(DayFolder() & "filmname" & ComboBox1.Text & ".txt")
        writer1.WriteLine(TextBox1.Text)
        writer1.Close()
        MsgBox("Film " & ComboBox1.Text & " of day " & Label9.Text & " saved")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        filmsettings1.Show()
        Me.Close()
    End Sub
End Class
