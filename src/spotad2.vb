''' <summary>
''' Plays a list of media files in a Windows Media Player control and sizes, places, fades and mutes
''' the form from settings files in a fixed folder. On load, each settings file is read one value
''' per line into its own list box and the first line is selected. Timer1 then copies those
''' selections onto the player and the form once, and Timer4 moves to the next file whenever
''' playback stops. Button2 writes the text boxes back into three of the files. Timer2 and Timer3
''' step the opacity down and up by 0.1.
''' </summary>
Public Class spotad2
    ''' <summary>
    ''' Position of the pointer inside the control at the last press, set by PictureBox1_MouseDown.
    ''' </summary>
    Dim izquierda As Integer
    Dim alto As Integer
    ''' <summary>
    ''' Records the press position and switches to the four-way move cursor for the left button; any
    ''' exception is swallowed.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try

            izquierda = e.X
            alto = e.Y
            If e.Button = MouseButtons.Left Then
                Cursor = Cursors.SizeAll
            End If
        Catch ex As Exception

        End Try



    End Sub
    Private Sub Pic_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Pic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub
    Private Sub pic1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        frmmain2.Show()
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Each list box's selected text is converted implicitly, so every file's first line must parse
    ''' as a number; for example, an opacity line of "0.8" gives 80%. The form takes the player's
    ''' size, and the timer disables itself so the settings are applied once.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        AxWindowsMediaPlayer1.Width = ListBox5.Text
        AxWindowsMediaPlayer1.Height = ListBox6.Text
        Me.Height = AxWindowsMediaPlayer1.Height
        Me.Width = AxWindowsMediaPlayer1.Width
        Me.Top = ListBox3.Text
        Me.Left = ListBox2.Text
        Me.Opacity = ListBox4.Text
        ' The text converts to the CheckState enum: "0" gives Unchecked and "1" gives Checked, and
        ' Timer4 mutes the player from that checkbox.
        CheckBox2.CheckState = ListBox7.Text
        Timer1.Enabled = False

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


    End Sub

    ''' <summary>
    ''' Each of the three blocks replaces its list with the single text box value and rewrites one
    ''' file.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim c As Integer
        Dim sdf As System.IO.StreamWriter
        Dim kj As Integer
        Dim c2 As Integer
        Dim sdf2 As System.IO.StreamWriter
        Dim kj2 As Integer
        Dim c3 As Integer
        Dim sdf3 As System.IO.StreamWriter
        Dim kj3 As Integer

        ListBox1.Items.Clear()
        ListBox1.Items.Add(TextBox1.Text)
        c = -1
        sdf = New System.IO.StreamWriter("D:\channelHD\spotad2\spotad2.txt")
        kj = ListBox1.SelectedIndex
        Try
            ' With one item, c goes from -1 to 0 and index 0 is written. The next pass sets index
            ' 1, which throws ArgumentOutOfRangeException, and the catch closes the writer so the
            ' line reaches the file.
            Do Until c = ListBox1.Items.Count
                ListBox1.SelectedIndex = c + 1
                sdf.WriteLine(ListBox1.SelectedItem)
                c = c + 1
            Loop
        Catch ex As Exception
            sdf.Close()
            ' kj was read after the list was rebuilt, so it holds -1 and the selection is cleared.
            ListBox1.SelectedIndex = kj
        End Try

        ListBox2.Items.Clear()
        ListBox2.Items.Add(TextBox2.Text)
        c2 = -1
        sdf2 = New System.IO.StreamWriter("D:\channelHD\spotad2\LPosspotad2.txt")
        kj2 = ListBox2.SelectedIndex
        Try
            Do Until c2 = ListBox2.Items.Count
                ListBox2.SelectedIndex = c2 + 1
                sdf2.WriteLine(ListBox2.SelectedItem)
                c2 = c2 + 1
            Loop
        Catch ex As Exception
            sdf2.Close()
            ListBox2.SelectedIndex = kj2
        End Try
        ' This reselects the saved value, and ListBox2_SelectedIndexChanged copies it back into
        ' TextBox2.
        ListBox2.SelectedIndex = "0"
        ListBox3.Items.Clear()
        ListBox3.Items.Add(TextBox3.Text)
        c3 = -1
        sdf3 = New System.IO.StreamWriter("D:\channelHD\spotad2\Tposspotad2.txt")
        kj3 = ListBox3.SelectedIndex
        Try
            Do Until c3 = ListBox3.Items.Count
                ListBox3.SelectedIndex = c3 + 1
                sdf3.WriteLine(ListBox3.SelectedItem)
                c3 = c3 + 1
            Loop
        Catch ex As Exception
            sdf3.Close()
            ListBox3.SelectedIndex = kj3
        End Try
        ListBox3.SelectedIndex = "0"

        MsgBox("spotad2 saved")

    End Sub

    ''' <summary>
    ''' Any selection change, including those made by the save loop and by Timer4, loads the
    ''' selected path into the player.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        If ListBox1.Text = "-1" Then
            MsgBox("sdhfs")
        Else
            AxWindowsMediaPlayer1.URL = ListBox1.Text
        End If

    End Sub
    ''' <summary>
    ''' A missing file makes the StreamReader constructor throw, and this handler does not catch it.
    ''' An empty file makes selecting index 0 throw, so every file needs at least one line.
    ''' </summary>
    Private Sub ChanelLogoset_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim a As System.IO.StreamReader
        a = New System.IO.StreamReader("D:\channelHD\spotad2\spotad2.txt")
        ' Peek returns -1 at the end of the stream, so each line becomes one list item.
        Do While a.Peek() > -1
            ListBox1.Items.Add(a.ReadLine)
        Loop
        a.Close()
        ' Selecting the first playlist entry sets the player URL through
        ' ListBox1_SelectedIndexChanged before play is called below.
        ListBox1.SelectedIndex = "0"

        Dim b2 As System.IO.StreamReader
        b2 = New System.IO.StreamReader("D:\channelHD\spotad2\spotad2width.txt")
        Do While b2.Peek() > -1
            ListBox5.Items.Add(b2.ReadLine)
        Loop
        b2.Close()
        ListBox5.SelectedIndex = "0"
        Dim b3 As System.IO.StreamReader
        b3 = New System.IO.StreamReader("D:\channelHD\spotad2\spotad2height.txt")
        Do While b3.Peek() > -1
            ListBox6.Items.Add(b3.ReadLine)
        Loop
        b3.Close()
        ListBox6.SelectedIndex = "0"

        Dim b4 As System.IO.StreamReader
        b4 = New System.IO.StreamReader("D:\channelHD\spotad2\sound.txt")
        Do While b4.Peek() > -1
            ListBox7.Items.Add(b4.ReadLine)
        Loop
        b4.Close()
        ListBox7.SelectedIndex = "0"

        Dim b As System.IO.StreamReader
        b = New System.IO.StreamReader("D:\channelHD\spotad2\LPosspotad2.txt")
        Do While b.Peek() > -1
            ListBox2.Items.Add(b.ReadLine)
        Loop
        b.Close()
        ListBox2.SelectedIndex = "0"
        Dim b1 As System.IO.StreamReader
        b1 = New System.IO.StreamReader("D:\channelHD\spotad2\Tposspotad2.txt")
        Do While b1.Peek() > -1
            ListBox3.Items.Add(b1.ReadLine)
        Loop
        b1.Close()
        ListBox3.SelectedIndex = "0"
        Dim b11 As System.IO.StreamReader
        b11 = New System.IO.StreamReader("D:\channelHD\spotad2\trans.txt")
        Do While b11.Peek() > -1
            ListBox4.Items.Add(b11.ReadLine)
        Loop
        b11.Close()
        ListBox4.SelectedIndex = "0"



        AxWindowsMediaPlayer1.Ctlcontrols.play()


    End Sub

    ''' <summary>
    ''' This reloads the selected playlist entry, not the text typed into the box.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The form is hidden rather than closed, so its lists and player keep their state.
        frmmain2.Show()
        Me.Hide()
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        TextBox2.Text = ListBox2.Text
    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        TextBox3.Text = ListBox3.Text
    End Sub

    ''' <summary>
    ''' For any normal opacity the test holds, so every tick subtracts 0.1; Form.Opacity clamps at
    ''' 0, so starting from 1.0 it reaches fully transparent after about ten ticks.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If Me.Opacity <= 1.0 Then
            Me.Opacity = Me.Opacity - 0.1

        End If
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' This raises the opacity by 0.1 per tick until it reaches 1.0.
        If Me.Opacity < 1.0 Then
            Me.Opacity = Me.Opacity + 0.1

        End If
    End Sub
    Private no As Boolean = False

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)



    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        ' Mute follows CheckBox2, which Timer1 set from sound.txt.
        If CheckBox2.Checked = True Then
            AxWindowsMediaPlayer1.settings.mute = True
        Else
            AxWindowsMediaPlayer1.settings.mute = False
        End If
        Try
            Dim a As Integer
            a = ListBox1.SelectedIndex
            ' When playback has stopped, the next entry is selected, which already sets the URL
            ' through the selection handler. For example, with three entries, index 2 moves to 3,
            ' which is out of range and throws into the catch.
            If AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                ListBox1.SelectedIndex = a + 1
                AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
                Timer4.Start()

            Else
                Timer4.Start()

            End If

        Catch ex As Exception
            ' At the end of the list, CheckBox1 loops back to the first entry. Otherwise the first
            ' entry is selected but the URL is then cleared, so playback halts.
            If CheckBox1.Checked = True Then
                ListBox1.SelectedIndex = "0"
                AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
            Else
                ListBox1.SelectedIndex = "0"
                AxWindowsMediaPlayer1.URL = ""
            End If

        End Try



    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox7.SelectedIndexChanged

    End Sub

    Private Sub ListBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox6.SelectedIndexChanged

    End Sub
End Class
