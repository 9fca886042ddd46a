' Plays a list of spot media files in a window whose size, position, opacity, mute state and
' playlist are read from text files when the form loads. Each file fills one list box, one line
' per item, and the first item is then selected. Timer1 applies those selections to the window
' once. Timer4 keeps the playlist moving when playback stops, and selecting an item in ListBox1 is
' what sets the player's URL. Button2 writes the text box values back to the playlist and position
' files.
Imports System.IO

Public Class spotad1
    ''' <summary>
    ''' Cursor position inside the control at the last mouse press, set by PictureBox1_MouseDown.
    ''' </summary>
    Dim izquierda As Integer
    Dim alto As Integer
    Dim no As Boolean = False
    ''' <summary>
    ''' Records the press point and, for the left button only, shows the move cursor; any exception
    ''' is swallowed.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            izquierda = e.X
            alto = e.Y
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Cursor = Cursors.SizeAll 'Cambia el tipo de cursor.
            End If
        Catch ex As Exception

        End Try

    End Sub
    Private Sub Pic_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Pic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    ''' <summary>
    ''' Hiding rather than closing keeps this form, its timers and the player alive while frmmain2
    ''' is shown.
    ''' </summary>
    Private Sub pic1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        frmmain2.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' List box text is converted implicitly, so any non-numeric line throws here. The window is
    ''' sized from the player, so the width and height files decide the window size. Opacity needs a
    ''' value between 0 and 1, for example "0.8". Disabling the timer at the end makes this a single
    ''' pass after load.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        AxWindowsMediaPlayer1.Width = ListBox5.Text
        AxWindowsMediaPlayer1.Height = ListBox6.Text
        Me.Height = AxWindowsMediaPlayer1.Height
        Me.Width = AxWindowsMediaPlayer1.Width
        Me.Top = ListBox3.Text
        Me.Left = ListBox2.Text
        Me.Opacity = ListBox4.Text
        CheckBox2.CheckState = ListBox7.Text
        Timer1.Enabled = False
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub

    ''' <summary>
    ''' Each section replaces a list box with the one value from its text box and rewrites the
    ''' matching file, so every file written here ends up with exactly one line.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim counternoteurl As Integer
        Dim counterLPosnoteurl As Integer
        Dim counterTPosnoteurl As Integer
        ListBox1.Items.Clear()
        ListBox1.Items.Add(TextBox1.Text)
        counternoteurl = -1
        Dim controllerurl As New StreamWriter("D:\channelHD\spotad1\spotad1.txt")
        Dim selectedItemBackupurl As Integer = ListBox1.SelectedIndex
        Try

            ' With one item, counter -1 selects index 0 and writes it. Counter 0 then selects
            ' index 1, which is out of range and throws. The catch is therefore what closes and
            ' flushes the writer and restores the index captured before the loop.
            Do Until counternoteurl = ListBox1.Items.Count
                ListBox1.SelectedIndex = counternoteurl + 1
                controllerurl.WriteLine(ListBox1.SelectedItem)
                counternoteurl = counternoteurl + 1
            Loop
        Catch ex As Exception
            controllerurl.Close()
            ListBox1.SelectedIndex = selectedItemBackupurl
        End Try


        'Left////////////////////////////////////////////////////////

        ListBox2.Items.Clear()
        ListBox2.Items.Add(TextBox2.Text)
        counterLPosnoteurl = -1
        Dim controllerLPosurl As New StreamWriter("D:\channelHD\spotad1\LPosspotad1.txt")
        Dim selectedItemBackupLPosurl As Integer = ListBox2.SelectedIndex
        Try

            Do Until counterLPosnoteurl = ListBox2.Items.Count
                ListBox2.SelectedIndex = counterLPosnoteurl + 1
                controllerLPosurl.WriteLine(ListBox2.SelectedItem)
                counterLPosnoteurl = counterLPosnoteurl + 1
            Loop
        Catch ex As Exception
            controllerLPosurl.Close()
            ListBox2.SelectedIndex = selectedItemBackupLPosurl
        End Try
        ' The string "0" converts to index 0. Selecting it fires ListBox2_SelectedIndexChanged,
        ' which copies the item back into TextBox2.
        ListBox2.SelectedIndex = "0"

        'Top////////////////////////////////////////////////////////

        ListBox3.Items.Clear()
        ListBox3.Items.Add(TextBox3.Text)
        counterTPosnoteurl = -1
        Dim controllerTPosurl As New StreamWriter("D:\channelHD\spotad1\Tposspotad1.txt")
        Dim selectedItemBackupTPosurl As Integer = ListBox3.SelectedIndex
        Try

            Do Until counterTPosnoteurl = ListBox3.Items.Count
                ListBox3.SelectedIndex = counterTPosnoteurl + 1
                controllerTPosurl.WriteLine(ListBox3.SelectedItem)
                counterTPosnoteurl = counterTPosnoteurl + 1
            Loop
        Catch ex As Exception
            controllerTPosurl.Close()
            ListBox3.SelectedIndex = selectedItemBackupTPosurl
        End Try
        ListBox3.SelectedIndex = "0"

        MsgBox("spotad1 saved")
    End Sub

    ''' <summary>
    ''' Every selection change loads the selected item into the player, including changes made
    ''' during load and by Timer4.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        If ListBox1.Text = "-1" Then

            MsgBox("sdhfs")
            Exit Sub
        Else
            AxWindowsMediaPlayer1.URL = ListBox1.Text
        End If
    End Sub

    ''' <summary>
    ''' Each of the seven files must exist and hold at least one line, because selecting index 0 on
    ''' an empty list throws. Peek returns -1 only at end of file, so every line is read.
    ''' </summary>
    Private Sub ChanelLogoset_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sr As StreamReader = New StreamReader("D:\channelHD\spotad1\spotad1.txt")

        While sr.Peek() > -1
            ListBox1.Items.Add(sr.ReadLine())
        End While
        sr.Close()
        ' Selecting the first item sets the player URL through ListBox1_SelectedIndexChanged
        ' before play is called at the end of this method.
        ListBox1.SelectedIndex = "0"


        Dim sr5 As StreamReader = New StreamReader("D:\channelHD\spotad1\spotad1width.txt")

        While sr5.Peek() > -1
            ListBox5.Items.Add(sr5.ReadLine())
        End While
        sr5.Close()
        ListBox5.SelectedIndex = "0"


        Dim sr6 As StreamReader = New StreamReader("D:\channelHD\spotad1\spotad1height.txt")

        While sr6.Peek() > -1
            ListBox6.Items.Add(sr6.ReadLine())
        End While
        sr6.Close()
        ListBox6.SelectedIndex = "0"

        Dim sr8 As StreamReader = New StreamReader("D:\channelHD\spotad1\sound.txt")

        While sr8.Peek() > -1
            ListBox7.Items.Add(sr8.ReadLine())
        End While
        sr8.Close()
        ListBox7.SelectedIndex = "0"

        Dim reader2 As StreamReader = New StreamReader("D:\channelHD\spotad1\LPosspotad1.txt")
        While reader2.Peek() > -1
            ListBox2.Items.Add(reader2.ReadLine())
        End While
        reader2.Close()
        ListBox2.SelectedIndex = "0"

        Dim reader3 As StreamReader = New StreamReader("D:\channelHD\spotad1\Tposspotad1.txt")
        While reader3.Peek() > -1
            ListBox3.Items.Add(reader3.ReadLine())
        End While
        reader3.Close()
        ListBox3.SelectedIndex = "0"

        Dim reader4 As StreamReader = New StreamReader("D:\channelHD\spotad1\trans.txt")
        While reader4.Peek() > -1
            ListBox4.Items.Add(reader4.ReadLine())
        End While
        reader4.Close()
        ListBox4.SelectedIndex = "0"

        AxWindowsMediaPlayer1.Ctlcontrols.play()

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' The player's URL comes from the selected playlist item, not from the text typed into
        ' TextBox1.
        AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click


        frmmain2.Show()
        Me.Hide()
        Exit Sub

    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        TextBox2.Text = ListBox2.Text
    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        TextBox3.Text = ListBox3.Text
    End Sub

    ''' <summary>
    ''' Lowers opacity by 0.1 per tick for as long as this timer runs. Timer3 raises it by 0.1 per
    ''' tick and stops raising once it reaches 1.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If Me.Opacity <= 1 Then
            Me.Opacity = Me.Opacity - 0.1
        End If
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        If Me.Opacity < 1 Then
            Me.Opacity = Me.Opacity + 0.1
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The mute setting is synced with CheckBox2 on every tick, so ticking the box takes effect
    ''' within one interval.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        If CheckBox2.Checked Then
            AxWindowsMediaPlayer1.settings.mute = True
        Else
            AxWindowsMediaPlayer1.settings.mute = False
        End If

        Try
            Dim secondlistbox As Integer = ListBox1.SelectedIndex
            ' Moving to the next index fires ListBox1_SelectedIndexChanged, which already sets the
            ' URL, and the next line sets it again.
            If AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                ListBox1.SelectedIndex = secondlistbox + 1
                AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
                Timer4.Start()
            Else
                Timer4.Start()
            End If
        Catch ex As Exception

            If CheckBox1.Checked Then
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
