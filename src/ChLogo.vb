' Shows a channel logo as a form whose size, position, opacity, mute state and content come from
' settings files under D:\channelHD\Channel Logo\, read one value per line into list boxes on
' load. Timer1 applies the size, position, opacity and mute settings once. Timer5 then chooses
' between a still image and the media player, and in the player case starts Timer4, which keeps
' mute in step and moves through the clip list whenever playback stops. Button1 picks an .swf
' clip, and Button2 writes the clip path and the left and top positions back to their files.
Imports System.IO
Imports System.Windows.Forms.Form

Public Class ChLogo
    ''' <summary>
    ''' X and Y of the last mouse down, relative to the control that raised the event.
    ''' </summary>
    Dim izquierda As Integer
    Dim alto As Integer

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            izquierda = e.X
            alto = e.Y
            ' The position is stored for any button, but only the left button switches to the move
            ' cursor.
            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                Me.Cursor = Cursors.SizeAll
            End If

        Catch ex As Exception

        End Try
    End Sub
    Dim no As Boolean = False
    Private Sub Pic_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Pic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    End Sub

    ''' <summary>
    ''' Hide, not Close, so this form instance and its timers stay alive.
    ''' </summary>
    Private Sub pic1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmmain2.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Runs once, 200 ms after start, and then disables itself. List box text is converted
    ''' implicitly; a width or height that is not a number leaves that size as it was.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The player and the picture box get the same width and height from the width and height
        ' files.
        If IsNumeric(Me.ListBox5.Text) Then AxWindowsMediaPlayer1.Width = Me.ListBox5.Text ''tv channel
        If IsNumeric(Me.ListBox6.Text) Then AxWindowsMediaPlayer1.Height = Me.ListBox6.Text

        If IsNumeric(Me.ListBox5.Text) Then Me.PictureBox2.Width = Me.ListBox5.Text
        If IsNumeric(Me.ListBox6.Text) Then Me.PictureBox2.Height = Me.ListBox6.Text
        ' The picture box size assigned just below overrides this size, so the form ends up
        ' matching the picture box.
        Me.Height = Me.AxWindowsMediaPlayer1.Height ''tv channel
        Me.Width = Me.AxWindowsMediaPlayer1.Width

        Me.Height = Me.PictureBox2.Height
        Me.Width = Me.PictureBox2.Width
        ' Top, left and opacity are implicit string conversions with no numeric check, so
        ' non-numeric text throws InvalidCastException before Timer1 is disabled.
        Me.Top = Me.ListBox3.Text ''Logo Location Vertical
        Me.Left = Me.ListBox2.Text ''Logo Location Horizontal
        Me.Opacity = Me.ListBox4.Text ''opacity
        ' The mute file holds a CheckState number: 0 unchecked, 1 checked, 2 indeterminate. Timer4
        ' mutes for both 1 and 2, because Checked is true for each.
        Me.CheckBox2.CheckState = Me.ListBox7.Text ''Mute
        Timer1.Enabled = False
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Picking a file only stages it: the path goes into TextBox1 and becomes ListBox1's single
    ''' item, but no file is written until Button2.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim file As New OpenFileDialog()
        file = New OpenFileDialog
        file.Title = "Channel Logo"
        file.InitialDirectory = "D:\channelHD\Channel Logo\"
        file.Filter = "Image Files(*.swf)|*.swf"

        If file.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' Setting the text fires TextBox1_TextChanged here, while ListBox1 still holds its
            ' previous selection.
            Me.TextBox1.Text = file.FileName
            Me.ListBox1.Items.Clear()

            Me.ListBox1.Items.Add(Me.TextBox1.Text)

        End If

    End Sub

    ''' <summary>
    ''' Each of the three blocks replaces a list box's items with its text box value and writes that
    ''' value to one settings file, which the StreamWriter constructor overwrites.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.ListBox1.Items.Clear()
        Me.ListBox1.Items.Add(Me.TextBox1.Text)
        Dim i As Integer = -1
        Dim j As Integer
        Dim k As Integer
        Dim m As Integer
        Dim n As Integer
        Dim o As New System.IO.StreamWriter("D:\channelHD\Channel Logo\Chlogo.txt")
        m = Me.ListBox1.SelectedIndex
        Try
            ' The loop ends by exception. Once every item is written, selecting index Count throws
            ' ArgumentOutOfRangeException, and the catch closes the writer, flushing the file,
            ' then restores the selection. With one item, index 0 is written and selecting index 1
            ' throws.
            While i <> Me.ListBox1.Items.Count
                Me.ListBox1.SelectedIndex = i + 1
                o.WriteLine(Me.ListBox1.SelectedItem)
                i = i + 1
            End While
        Catch ex As Exception
            o.Close()
            Me.ListBox1.SelectedIndex = m
        End Try

        Me.ListBox2.Items.Clear()
        Me.ListBox2.Items.Add(Me.TextBox2.Text)
        j = -1
        Dim p As New System.IO.StreamWriter("D:\channelHD\Channel Logo\LPosChlogo.txt")
        n = Me.ListBox2.SelectedIndex
        Try
            While j <> Me.ListBox2.Items.Count
                Me.ListBox2.SelectedIndex = j + 1
                p.WriteLine(Me.ListBox2.SelectedItem)
                j = j + 1
            End While
        Catch ex As Exception
            p.Close()
            Me.ListBox2.SelectedIndex = n
        End Try
        ' The string becomes index 0, which raises ListBox2_SelectedIndexChanged and copies the
        ' saved value back into TextBox2.
        Me.ListBox2.SelectedIndex = "0"

        Me.ListBox3.Items.Clear()
        Me.ListBox3.Items.Add(Me.TextBox3.Text)
        k = -1
        Dim q As New System.IO.StreamWriter("D:\channelHD\Channel Logo\TposChlogo.txt")
        n = Me.ListBox3.SelectedIndex
        Try
            While k <> Me.ListBox3.Items.Count
                Me.ListBox3.SelectedIndex = k + 1
                q.WriteLine(Me.ListBox3.SelectedItem)
                k = k + 1
            End While
        Catch ex As Exception
            q.Close()
            Me.ListBox3.SelectedIndex = n
        End Try
        ' Same as for ListBox2: the saved top position is copied back into TextBox3.
        Me.ListBox3.SelectedIndex = "0"


        MsgBox("Channel Logo saved")

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Load, Timer4 and Button2 all reach this handler by setting SelectedIndex, so selecting a
        ' clip is what loads it into the player. A line whose text is -1 is not loaded; a message
        ' shows instead.
        If Me.ListBox1.Text = "-1" Then
            MsgBox("sdhfs")
        Else
            Me.AxWindowsMediaPlayer1.URL = Me.ListBox1.Text
        End If
    End Sub

    ''' <summary>
    ''' Every settings file must exist and, apart from the clip list, hold at least one line. A
    ''' missing file throws out of Load, and an empty one makes SelectedIndex = 0 throw.
    ''' </summary>
    Private Sub ChanelLogoset_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim File1 As New System.IO.StreamReader("D:\channelHD\Channel Logo\Chlogo.txt")
        While File1.Peek > -1
            Me.ListBox1.Items.Add(File1.ReadLine)
        End While
        File1.Close()
        ' Selecting the first clip sets the player URL through ListBox1_SelectedIndexChanged, and
        ' the play call at the end of Load starts it.
        If Me.ListBox1.Items.Count > 0 Then Me.ListBox1.SelectedIndex = "0"


        Dim File9 As New System.IO.StreamReader("D:\channelHD\Channel Logo\image\Chlogo.txt") ''image
        While File9.Peek > -1
            Me.ListBox8.Items.Add(File9.ReadLine)
        End While
        File9.Close()
        Me.ListBox8.SelectedIndex = "0"
        Dim File10 As New System.IO.StreamReader("D:\channelHD\Channel Logo\logostyle.txt")
        While File10.Peek > -1
            Me.ListBox9.Items.Add(File10.ReadLine)
        End While
        File10.Close()
        Me.ListBox9.SelectedIndex = "0"

        Dim File5 As New System.IO.StreamReader("D:\channelHD\Channel Logo\chlogowidth.txt")
        While File5.Peek > -1
            Me.ListBox5.Items.Add(File5.ReadLine)
        End While
        File5.Close()
        Me.ListBox5.SelectedIndex = "0"

        Dim File6 As New System.IO.StreamReader("D:\channelHD\Channel Logo\chlogoheight.txt")
        While File6.Peek > -1
            Me.ListBox6.Items.Add(File6.ReadLine)
        End While
        File6.Close()
        Me.ListBox6.SelectedIndex = "0"


        Dim File7 As New System.IO.StreamReader("D:\channelHD\Channel Logo\sound.txt")
        While File7.Peek > -1
            Me.ListBox7.Items.Add(File7.ReadLine)
        End While
        File7.Close()
        Me.ListBox7.SelectedIndex = "0"

        ' Selecting the first position items fills TextBox2 and TextBox3, and Button2 saves those
        ' text boxes.
        Dim File2 As New System.IO.StreamReader("D:\channelHD\Channel Logo\LPosChlogo.txt")
        While File2.Peek > -1
            Me.ListBox2.Items.Add(File2.ReadLine)
        End While
        File2.Close()
        Me.ListBox2.SelectedIndex = "0"
        Dim File3 As New System.IO.StreamReader("D:\channelHD\Channel Logo\TposChlogo.txt")
        While File3.Peek > -1
            Me.ListBox3.Items.Add(File3.ReadLine)
        End While
        File3.Close()
        Me.ListBox3.SelectedIndex = "0"
        Dim File4 As New System.IO.StreamReader("D:\channelHD\Channel Logo\trans.txt")
        While File4.Peek > -1
            Me.ListBox4.Items.Add(File4.ReadLine)
        End While
        File4.Close()
        Me.ListBox4.SelectedIndex = "0"

        AxWindowsMediaPlayer1.Ctlcontrols.play()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Uses ListBox1's current selection, not the text box value.
        Me.AxWindowsMediaPlayer1.URL = Me.ListBox1.SelectedItem
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        frmmain2.Show()
        Me.Hide()
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        Me.TextBox2.Text = Me.ListBox2.Text
    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        Me.TextBox3.Text = Me.ListBox3.Text
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Fades out by 0.1 per tick. The test passes at every opacity up to full, so the fade
        ' continues for as long as the timer runs.
        If Me.Opacity <= 1 Then
            Me.Opacity = Me.Opacity - 0.1
        End If
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Fades in by 0.1 per tick until opacity reaches 1.
        If Me.Opacity < 1 Then
            Me.Opacity = Me.Opacity + 0.1
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        ' Mute follows CheckBox2 on every tick, so the value loaded by Timer1 or a later user
        ' change applies while clips play.
        If CheckBox2.Checked Then
            Me.AxWindowsMediaPlayer1.settings.mute = True
        Else
            Me.AxWindowsMediaPlayer1.settings.mute = False
        End If
        Try

            ' Advances only when playback has stopped. Selecting a+1 loads the next clip through
            ' ListBox1_SelectedIndexChanged, and the URL is set again here. With three clips
            ' stopped at index 2, selecting index 3 throws and control passes to the catch.
            Dim a As Integer = Me.ListBox1.SelectedIndex
            If AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                Me.ListBox1.SelectedIndex = a + 1
                Me.AxWindowsMediaPlayer1.URL = Me.ListBox1.SelectedItem
                Me.Timer4.Start()
            Else

                Me.Timer4.Start()

            End If
        Catch ex As Exception

            ' CheckBox1 chooses looping. When checked, playback restarts from the first clip. When
            ' unchecked, the first clip is selected but the URL is then cleared, so playback ends.
            If Me.CheckBox1.Checked Then
                Me.ListBox1.SelectedIndex = "0"
                Me.AxWindowsMediaPlayer1.URL = Me.ListBox1.SelectedItem
            Else

                Me.ListBox1.SelectedIndex = "0"
                Me.AxWindowsMediaPlayer1.URL = ""

            End If
        End Try

    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox7.SelectedIndexChanged

    End Sub

    Private Sub ListBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox6.SelectedIndexChanged

    End Sub

    Private Sub Timer5_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick

        ' Runs once, because both branches disable Timer5. Style 1 from logostyle.txt shows the
        ' still image at the path from the image list and pauses the player. Any other number
        ' shows the player and starts Timer4. The text is compared as a number, so a non-numeric
        ' style throws.
        If Me.ListBox9.Text = 1 Then
            Me.PictureBox2.Visible = True
            Me.PictureBox2.ImageLocation = Me.ListBox8.Text
            Me.AxWindowsMediaPlayer1.Visible = False
            Me.AxWindowsMediaPlayer1.Ctlcontrols.pause()
            Me.Timer5.Enabled = False
        Else
            Me.AxWindowsMediaPlayer1.Visible = True
            Me.PictureBox2.Visible = False
            Me.Timer4.Enabled = True
            Me.Timer5.Enabled = False

        End If

    End Sub

    Private Sub ListBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox9.SelectedIndexChanged

    End Sub
End Class
