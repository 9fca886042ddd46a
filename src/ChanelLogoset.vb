Imports System.IO
Public Class ChanelLogoset
    ''' <summary>
    ''' izquierda and alto hold the pointer X and Y, relative to Pic, from the last mouse-down on
    ''' Pic.
    ''' </summary>
    Dim izquierda As Integer
    Dim alto As Integer
    Dim no As Boolean = False
    ''' <summary>
    ''' Any mouse button records the press point, but only the left button switches both Pic and the
    ''' form to the four-way move cursor.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pic.MouseDown
        Try
            izquierda = e.X
            alto = e.Y
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Pic.Cursor = Cursors.SizeAll
                Me.Cursor = Cursors.SizeAll

            End If

        Catch ex As Exception
        End Try

    End Sub

    Private Sub Pic_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pic.MouseLeave
    End Sub

    Private Sub Pic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pic.MouseMove
    End Sub
    Private Sub pic1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic1.Click

    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' TimeOfDay is the current system time, converted to its string form for the label on each
        ' tick.
        Label1.Text = TimeOfDay
    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Multiselect is not set here, so FileNames holds the single chosen file. The player is made
    ''' visible before the new entry is loaded.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim phile As String
        Dim open As New OpenFileDialog
        open = New OpenFileDialog
        open.Title = "Channel Logo"
        open.InitialDirectory = "D:\channelHD\Channel Logo\"
        open.Filter = "Video Files(*.mp4)|*.mp4|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.dat)|*.dat|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(*.mpeg)|*.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.webm)|*.webm|All Files(*.*)|*.*"
        If open.ShowDialog = Windows.Forms.DialogResult.OK Then
            AxWindowsMediaPlayer1.Visible = True
            TextBox1.Text = open.FileName
            For Each phile In open.FileNames
                ListBox1.Items.Add(phile)

            Next
            ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
        End If
    End Sub
    ''' <summary>
    ''' Save writes each list to its own text file in the Channel Logo folder, one item per line, in
    ''' the format ChanelLogoset_Load reads back. The clip list is written as it stands. Each later
    ''' block first replaces its list's content with the matching text box value, so that file ends
    ''' up holding exactly one line.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Timer3 fires once after this handler returns and reapplies the saved mute value from
        ' ListBox7 to CheckBox2.
        Timer3.Enabled = True
        Dim i As Integer = -1
        ' Creating the StreamWriter creates or truncates the file, so it is empty even when the
        ' loop writes nothing.
        Dim file As New System.IO.StreamWriter("D:\channelHD\Channel Logo\Chlogo.txt")
        Dim a As Integer = ListBox1.SelectedIndex
        Try
            ' The loop ends by throwing rather than by its condition. With 3 items, i runs -1, 0,
            ' 1 and items 0, 1 and 2 are written. At i = 2, setting SelectedIndex = 3 throws
            ' ArgumentOutOfRangeException. With 0 items, the first assignment throws.
            While (i <> ListBox1.Items.Count)
                ' Each step fires ListBox1_SelectedIndexChanged, so the player loads every clip in
                ' turn while the list is written.
                ListBox1.SelectedIndex = i + 1
                file.WriteLine(ListBox1.SelectedItem)
                i += 1
            End While
        Catch
            ' The Catch is the normal exit from the loop and the only place this writer is closed
            ' and flushed. Afterwards the selection held before saving is restored.
            file.Close()
            ListBox1.SelectedIndex = a

        End Try
        '*************************************
        ListBox5.Items.Clear()
        ListBox5.Items.Add(TextBox5.Text)
        Dim x As Integer = -1
        Dim file4 As New System.IO.StreamWriter("D:\channelHD\Channel Logo\chlogowidth.txt")
        Dim d As Integer = ListBox5.SelectedIndex
        Try
            While (x <> ListBox5.Items.Count)
                ListBox5.SelectedIndex = x + 1
                file4.WriteLine(ListBox5.SelectedItem)
                x += 1
            End While
        Catch
            file4.Close()
            ListBox5.SelectedIndex = d

        End Try

        '*************************************
        'chlogoheight
        ListBox5.SelectedIndex = CInt("0")
        ListBox6.Items.Clear()
        ListBox6.Items.Add(TextBox6.Text)
        Dim x1 As Integer = -1
        Dim file1 As New System.IO.StreamWriter("D:\channelHD\Channel Logo\chlogoheight.txt")
        Dim d1 As Integer = ListBox6.SelectedIndex
        Try
            While (x1 <> ListBox6.Items.Count)
                ListBox6.SelectedIndex = x1 + 1
                file1.WriteLine(ListBox6.SelectedItem)
                x1 += 1
            End While
        Catch
            file1.Close()
            ListBox6.SelectedIndex = d1

        End Try

        ' Reselecting index 0 fires ListBox6_SelectedIndexChanged, which copies the saved height
        ' back into TextBox6.
        ListBox6.SelectedIndex = CInt("0")
        '*************************************
        ListBox7.Items.Clear()
        ' TextBox7 holds CheckBox2's CheckState as a number (0 unchecked, 1 checked, 2
        ' indeterminate), set in CheckBox2_CheckedChanged_1. So sound.txt stores the mute choice
        ' that Timer2_Tick applies.
        ListBox7.Items.Add(TextBox7.Text)
        Dim x2 As Integer = -1
        Dim file2 As New System.IO.StreamWriter("D:\channelHD\Channel Logo\sound.txt")
        Dim d2 As Integer = ListBox7.SelectedIndex
        Try
            While (x2 <> ListBox7.Items.Count)
                ListBox7.SelectedIndex = x2 + 1
                file2.WriteLine(ListBox7.SelectedItem)
                x2 += 1
            End While
        Catch
            file2.Close()
            ListBox7.SelectedIndex = d2

        End Try

        'sound.txt
        ListBox7.SelectedIndex = CInt("0")
        ListBox8.Items.Clear()
        ' logostyle.txt is written only by this handler. Button4_Click does not write it.
        ListBox8.Items.Add(TextBox8.Text)
        Dim x3 As Integer = -1
        Dim file3 As New System.IO.StreamWriter("D:\channelHD\Channel Logo\logostyle.txt")
        Dim d3 As Integer = ListBox8.SelectedIndex
        Try
            While (x3 <> ListBox8.Items.Count)
                ListBox8.SelectedIndex = x3 + 1
                file3.WriteLine(ListBox8.SelectedItem)
                x3 += 1
            End While
        Catch
            file3.Close()
            ListBox8.SelectedIndex = d3

        End Try
        ListBox8.SelectedIndex = CInt("0")

        '*************************************
        ' logo pos x y

        ListBox2.Items.Clear()
        ListBox2.Items.Add(TextBox2.Text)
        Dim j As Integer = -1
        Dim file2x As New System.IO.StreamWriter("D:\channelHD\Channel Logo\LPosChlogo.txt")
        Dim k As Integer = ListBox2.SelectedIndex
        Try
            While (j <> ListBox2.Items.Count)
                ListBox2.SelectedIndex = j + 1
                file2x.WriteLine(ListBox2.SelectedItem)
                j += 1
            End While
        Catch
            file2x.Close()
            ListBox2.SelectedIndex = k

        End Try

        ListBox2.SelectedIndex = CInt("0")
        '*************************************

        ListBox3.Items.Clear()
        ListBox3.Items.Add(TextBox3.Text)
        Dim j1 As Integer = -1
        Dim file2y As New System.IO.StreamWriter("D:\channelHD\Channel Logo\TposChlogo.txt")
        Dim k1 As Integer = ListBox3.SelectedIndex
        Try
            While (j1 <> ListBox3.Items.Count)
                ListBox3.SelectedIndex = j1 + 1
                file2y.WriteLine(ListBox3.SelectedItem)
                j1 += 1
            End While
        Catch
            file2y.Close()
            ListBox3.SelectedIndex = k1

        End Try

        ListBox3.SelectedIndex = CInt("0")
        '*************************************
        ListBox4.Items.Clear()
        ListBox4.Items.Add(TextBox4.Text)
        Dim l As Integer = -1
        Dim file3x As New System.IO.StreamWriter("D:\channelHD\Channel Logo\trans.txt")
        Dim m As Integer = ListBox4.SelectedIndex
        Try
            While (l <> ListBox4.Items.Count)
                ListBox4.SelectedIndex = l + 1
                file3x.WriteLine(ListBox4.SelectedItem)
                l += 1
            End While
        Catch

            file3x.Close()
            ListBox4.SelectedIndex = m

        End Try

        ListBox4.SelectedIndex = CInt("0")
        ' This runs after every file above has been closed. The selected items of ListBox5 and
        ' ListBox6 then size the preview, so "320" becomes a width of 320 pixels.
        MsgBox("Channel Logo saved")
        'chlogowidth
        'chlogoheight
        If IsNumeric(ListBox5.Text) Then AxWindowsMediaPlayer1.Width = ListBox5.Text
        If IsNumeric(ListBox6.Text) Then AxWindowsMediaPlayer1.Height = ListBox6.Text

    End Sub
    ''' <summary>
    ''' Any selection change, including those made by the save loops and Timer2_Tick, mirrors the
    ''' path into TextBox1 and loads it into the player. An item whose text is exactly "-1" shows a
    ''' message box instead of loading.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        TextBox1.Text = ListBox1.Text
        If ListBox1.Text = "-1" Then
            MsgBox("sdhfs")
        Else
            AxWindowsMediaPlayer1.URL = ListBox1.Text
        End If

    End Sub
    ''' <summary>
    ''' Fills every list from the files that Save writes. Each file must exist, or the StreamReader
    ''' constructor throws. Every file except Chlogo.txt needs at least one line, because selecting
    ''' index 0 in an empty list throws ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub ChanelLogoset_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Making Label7 a child of Pic draws it over the picture box, with its position measured
        ' from Pic's corner.
        Label7.Parent = Me.Pic

        Dim r As New StreamReader("D:\channelHD\Channel Logo\Chlogo.txt")
        ' Peek returns -1 only at the end of the stream, so every line, blank ones included,
        ' becomes a list item.
        While r.Peek > -1
            ListBox1.Items.Add(r.ReadLine())

        End While
        r.Close()
        Dim r4 As New StreamReader("D:\channelHD\Channel Logo\chlogowidth.txt")
        While r4.Peek > -1
            ListBox5.Items.Add(r4.ReadLine())

        End While
        r4.Close()
        ' Selecting index 0 fires ListBox5_SelectedIndexChanged_1, which copies the stored width
        ' into TextBox5 for editing. The same holds for the other lists below.
        ListBox5.SelectedIndex = CInt("0")

        Dim r1 As New StreamReader("D:\channelHD\Channel Logo\chlogoheight.txt")
        While r1.Peek > -1
            ListBox6.Items.Add(r1.ReadLine())

        End While
        r1.Close()
        ListBox6.SelectedIndex = CInt("0")

        Dim r2 As New StreamReader("D:\channelHD\Channel Logo\sound.txt")
        While r2.Peek > -1
            ListBox7.Items.Add(r2.ReadLine())

        End While
        r2.Close()
        ListBox7.SelectedIndex = CInt("0")
        '     ****************      logo pos x y
        Dim rLPosChlogox As New StreamReader("D:\channelHD\Channel Logo\LPosChlogo.txt")
        While rLPosChlogox.Peek > -1
            ListBox2.Items.Add(rLPosChlogox.ReadLine())

        End While
        rLPosChlogox.Close()
        ListBox2.SelectedIndex = CInt("0")

        Dim rTPosChlogoy As New StreamReader("D:\channelHD\Channel Logo\TposChlogo.txt")
        While rTPosChlogoy.Peek > -1
            ListBox3.Items.Add(rTPosChlogoy.ReadLine())

        End While
        rTPosChlogoy.Close()
        ListBox3.SelectedIndex = CInt("0")
        '     ****************
        Dim r3 As New StreamReader("D:\channelHD\Channel Logo\trans.txt")
        While r3.Peek > -1
            ListBox4.Items.Add(r3.ReadLine())

        End While
        r3.Close()
        ListBox4.SelectedIndex = CInt("0")

        ' Playback starts with whatever URL the player holds at this point. ListBox1 is given no
        ' selection in this handler.
        AxWindowsMediaPlayer1.Ctlcontrols.play()

    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Runs both when a selection copies its path here and when the user types. Either way it
        ' loads the selected list item, not the typed text.
        AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
    End Sub
    ''' <summary>
    ''' Timer2 is stopped together with the player so its stopped-state check cannot advance to the
    ''' next clip while the form is hidden. Hide keeps the lists and selections for the next Show.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        AxWindowsMediaPlayer1.Ctlcontrols.stop()
        Timer2.Enabled = False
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
    ''' Update performs the same writes as Button2_Click except logostyle.txt. It then closes and
    ''' reopens ChLogo and sizes that form's player from the saved width and height.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Timer3.Enabled = True
        Dim i As Integer = -1
        Dim file As New System.IO.StreamWriter("D:\channelHD\Channel Logo\Chlogo.txt")
        Dim a As Integer = ListBox1.SelectedIndex
        Try
            While (i <> ListBox1.Items.Count)
                ListBox1.SelectedIndex = i + 1
                file.WriteLine(ListBox1.SelectedItem)
                i += 1
            End While
        Catch
            file.Close()
            ListBox1.SelectedIndex = a

        End Try

        ' The guard is needed because selecting index 0 in an empty ListBox1 would throw.
        ' Button2_Click instead leaves the restored selection in place.
        If ListBox1.Items.Count > 0 Then
            ListBox1.SelectedIndex = CInt("0")
        End If
        '*************************************
        ListBox5.Items.Clear()
        ListBox5.Items.Add(TextBox5.Text)
        Dim x As Integer = -1
        Dim file4 As New System.IO.StreamWriter("D:\channelHD\Channel Logo\chlogowidth.txt")
        Dim d As Integer = ListBox5.SelectedIndex
        Try
            While (x <> ListBox5.Items.Count)
                ListBox5.SelectedIndex = x + 1
                file4.WriteLine(ListBox5.SelectedItem)
                x += 1
            End While
        Catch
            file4.Close()
            ListBox5.SelectedIndex = d

        End Try

        '*************************************
        'chlogoheight
        ListBox5.SelectedIndex = CInt("0")
        ListBox6.Items.Clear()
        ListBox6.Items.Add(TextBox6.Text)
        Dim x1 As Integer = -1
        Dim file1 As New System.IO.StreamWriter("D:\channelHD\Channel Logo\chlogoheight.txt")
        Dim d1 As Integer = ListBox6.SelectedIndex
        Try
            While (x1 <> ListBox6.Items.Count)
                ListBox6.SelectedIndex = x1 + 1
                file1.WriteLine(ListBox6.SelectedItem)
                x1 += 1
            End While
        Catch
            file1.Close()
            ListBox6.SelectedIndex = d1

        End Try

        ListBox6.SelectedIndex = CInt("0")

        '*************************************
        ListBox7.Items.Clear()
        ListBox7.Items.Add(TextBox7.Text)
        Dim x2 As Integer = -1
        Dim file2 As New System.IO.StreamWriter("D:\channelHD\Channel Logo\sound.txt")
        Dim d2 As Integer = ListBox7.SelectedIndex
        Try
            While (x2 <> ListBox7.Items.Count)
                ListBox7.SelectedIndex = x2 + 1
                file2.WriteLine(ListBox7.SelectedItem)
                x2 += 1
            End While
        Catch
            file2.Close()
            ListBox7.SelectedIndex = d2

        End Try

        'sound.txt
        ListBox7.SelectedIndex = CInt("0")

        '*************************************
        ListBox2.Items.Clear()
        ListBox2.Items.Add(TextBox2.Text)
        Dim j As Integer = -1
        Dim file2x As New System.IO.StreamWriter("D:\channelHD\Channel Logo\LPosChlogo.txt")
        Dim k As Integer = ListBox2.SelectedIndex
        Try
            While (j <> ListBox2.Items.Count)
                ListBox2.SelectedIndex = j + 1
                file2x.WriteLine(ListBox2.SelectedItem)
                j += 1
            End While
        Catch
            file2x.Close()
            ListBox2.SelectedIndex = k

        End Try

        ListBox2.SelectedIndex = CInt("0")
        '*************************************

        ListBox3.Items.Clear()
        ListBox3.Items.Add(TextBox3.Text)
        Dim j1 As Integer = -1
        Dim file2y As New System.IO.StreamWriter("D:\channelHD\Channel Logo\TposChlogo.txt")
        Dim k1 As Integer = ListBox3.SelectedIndex
        Try
            While (j1 <> ListBox3.Items.Count)
                ListBox3.SelectedIndex = j1 + 1
                file2y.WriteLine(ListBox3.SelectedItem)
                j1 += 1
            End While
        Catch
            file2y.Close()
            ListBox3.SelectedIndex = k1

        End Try

        ListBox3.SelectedIndex = CInt("0")
        '*************************************

        ListBox4.Items.Clear()
        ListBox4.Items.Add(TextBox4.Text)
        Dim l As Integer = -1
        Dim file3x As New System.IO.StreamWriter("D:\channelHD\Channel Logo\trans.txt")
        Dim m As Integer = ListBox4.SelectedIndex
        Try
            While (l <> ListBox4.Items.Count)
                ListBox4.SelectedIndex = l + 1
                file3x.WriteLine(ListBox4.SelectedItem)
                l += 1
            End While
        Catch

            file3x.Close()
            ListBox4.SelectedIndex = m

        End Try

        ListBox4.SelectedIndex = CInt("0")
        MsgBox("Channel Logo Updated")
        ' Close followed by Show reopens ChLogo after the files above are written. Its player is
        ' then sized from the selected width and height items.
        ChLogo.Close()
        ChLogo.Show()
        If IsNumeric(ListBox5.Text) Then ChLogo.AxWindowsMediaPlayer1.Width = ListBox5.Text
        If IsNumeric(ListBox6.Text) Then ChLogo.AxWindowsMediaPlayer1.Height = ListBox6.Text
    End Sub
    ''' <summary>
    ''' This handler stops playback and Timer2 like Button3_Click, but Close ends this form instead
    ''' of hiding it, so its current lists and selections are not kept.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        AxWindowsMediaPlayer1.Ctlcontrols.stop()
        Timer2.Enabled = False
        PlayControl.Show()
        Me.Close()

    End Sub
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
    End Sub

    ''' <summary>
    ''' Copying the selection into TextBox4 lets Save write back the value the user edits there.
    ''' </summary>
    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged
        TextBox4.Text = ListBox4.Text
    End Sub
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If CheckBox3.CheckState = CheckState.Checked Then

            PlayControl.CheckBox3.CheckState = CheckState.Checked

            ChLogo.Show()
        Else

            PlayControl.CheckBox3.CheckState = CheckState.Unchecked
            ChLogo.Close()
        End If
    End Sub
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click

    End Sub
    ''' <summary>
    ''' Opens a fixed web address through Process.Start, which hands it to the system's default
    ''' handler.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Process.Start("http://www.vendor.example")
    End Sub
    Private Sub Label7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        ' The color is Aqua while the pointer is over Label7 and Cornsilk after it leaves.
        Label7.ForeColor = Color.Aqua
    End Sub
    Private Sub Label7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Label7.ForeColor = Color.Cornsilk
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ' Runs on every tick (the default 100 ms interval). The preview size follows ListBox5 and
        ' ListBox6, which change only on Load and Save, so an edited size shows only after saving.
        ' Text that does not convert to a number is skipped, leaving the current size.
        If IsNumeric(ListBox5.Text) Then AxWindowsMediaPlayer1.Width = ListBox5.Text
        If IsNumeric(ListBox6.Text) Then AxWindowsMediaPlayer1.Height = ListBox6.Text
        ' Checked is also true for the Indeterminate state, so a saved value of 2 mutes the player
        ' just like 1.
        If CheckBox2.Checked Then
            AxWindowsMediaPlayer1.settings.mute = True
        Else
            AxWindowsMediaPlayer1.settings.mute = False
        End If


        ' Auto-advance: once the player reports Stopped, the next clip in ListBox1 is selected and
        ' loaded. Paused or playing states leave the selection alone.
        Try

            Dim a As Integer = ListBox1.SelectedIndex
            If AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                ' At the last clip, a + 1 equals Items.Count and the assignment throws, which
                ' hands control to the Catch. For example, with 3 clips the throw happens at a =
                ' 2.
                ListBox1.SelectedIndex = a + 1
                AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
                Timer2.Start()
            Else
                Timer2.Start()
            End If
        Catch
            ' With CheckBox1 checked the list wraps to its first clip and keeps playing. Otherwise
            ' the first clip is selected but the URL is then cleared. An empty ListBox1 also lands
            ' here, because selecting index 0 throws again.
            If CheckBox1.Checked Then
                ListBox1.SelectedIndex = CInt("0")
                AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
            Else
                ListBox1.SelectedIndex = CInt("0")
                AxWindowsMediaPlayer1.URL = ""
            End If

        End Try

    End Sub


    ''' <summary>
    ''' Selecting a stored width copies it into TextBox5, the value that Save writes to
    ''' chlogowidth.txt.
    ''' </summary>
    Private Sub ListBox5_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox5.SelectedIndexChanged
        TextBox5.Text = ListBox5.Text
    End Sub

    Private Sub ListBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox6.SelectedIndexChanged
        TextBox6.Text = ListBox6.Text
    End Sub

    Private Sub TextBox5_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        AxWindowsMediaPlayer1.Ctlcontrols.play()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        AxWindowsMediaPlayer1.Ctlcontrols.pause()
    End Sub

    ''' <summary>
    ''' Removes the selected clip and selects the first remaining one. If the list is now empty,
    ''' selecting index 0 throws and the Catch leaves no selection (-1).
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            ListBox1.Items.Remove(ListBox1.SelectedItem)
            ListBox1.SelectedIndex = CInt("0")

        Catch ex As Exception
            ListBox1.Items.Remove(ListBox1.SelectedItem)
            ListBox1.SelectedIndex = CInt("-1")
        End Try
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBox7.Text = CheckBox2.CheckState
    End Sub

    Private Sub ListBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox7.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Runs once per arming and disables itself. TextBox7 is refreshed from the checkbox first. The
    ''' checkbox is then set from ListBox7's text, which is the value just saved, so "1" becomes
    ''' Checked. Text that is not a number fails this conversion with InvalidCastException.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        TextBox7.Text = CheckBox2.CheckState
        CheckBox2.CheckState = ListBox7.Text
        Timer3.Enabled = False

    End Sub

    ''' <summary>
    ''' Keeps TextBox7 equal to the numeric CheckState, so checking writes "1" and unchecking writes
    ''' "0". Save later stores this value in sound.txt.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        TextBox7.Text = CheckBox2.CheckState
    End Sub

    ''' <summary>
    ''' Mirrors this box into PlayControl.CheckBox3, then shows ChLogo when checked and closes it
    ''' when unchecked.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged

        If CheckBox3.CheckState = CheckState.Checked Then

            PlayControl.CheckBox3.CheckState = CheckState.Checked

            ChLogo.Show()
        Else

            PlayControl.CheckBox3.CheckState = CheckState.Unchecked
            ChLogo.Close()
        End If

    End Sub

    ''' <summary>
    ''' Multiselect lets several clips be appended at once. FileName is the first of them, and each
    ''' path in FileNames goes to the end of ListBox1.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim phile As String
        Dim open As New OpenFileDialog
        open = New OpenFileDialog
        open.Multiselect = True
        open.Title = "Channel Logo"
        open.InitialDirectory = "D:\channelHD\Channel Logo\"
        open.Filter = "Video Files(*.mp4)|*.mp4|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.dat)|*.dat|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(*.mpeg)|*.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.webm)|*.webm|Video Files(*.gif)|*.gif|All Files(*.*)|*.*"
        If open.ShowDialog = Windows.Forms.DialogResult.OK Then

            TextBox1.Text = open.FileName
            For Each phile In open.FileNames
                ListBox1.Items.Add(phile)

            Next
            ' The selection moves one step forward and never past the end, because at least one
            ' file was just added. With 2 items and none selected, index -1 becomes 0. With index
            ' 1 selected, index 2, the first new file, is selected.
            ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
        End If
    End Sub

    Private Sub AxWindowsMediaPlayer1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AxWindowsMediaPlayer1.Enter

    End Sub

    ''' <summary>
    ''' Runs once and disables itself on either branch. Count is compared numerically with 0. An
    ''' empty clip list gets a prompt and no selection. Otherwise the first clip is selected, which
    ''' loads it through ListBox1_SelectedIndexChanged.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        If ListBox1.Items.Count = CDbl("0") Then
            ListBox1.SelectedIndex = -1
            Timer4.Enabled = False
            MsgBox("Please Add Channel Logo Files")
        Else
            ListBox1.SelectedIndex = CInt("0")
            Timer4.Enabled = False
        End If

    End Sub
End Class
