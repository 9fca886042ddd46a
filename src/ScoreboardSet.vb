' A settings form for a scoreboard: it previews media files in an embedded Windows Media Player
' and keeps its settings as text files in one fixed folder. The files are ScTitle (the chosen
' path), width, height, LPosscore, Tposscore, trans, Scstate, Score and sclogotran. Load reads
' each file into its own list box and selects the first line. Each list box's SelectedIndexChanged
' handler then copies that line into its paired text box. The save and apply buttons run the other
' way: each list is rebuilt from its text box and written back to its file. Timer2 treats ListBox1
' as a playlist.
Imports System.IO
Public Class ScoreboardSet
    ''' <summary>
    ''' izquierda and alto hold where the last mouse press landed inside Pic, in Pic's client
    ''' coordinates.
    ''' </summary>
    Dim izquierda As Integer
    Dim alto As Integer
    Dim no As Boolean = False
    ''' <summary>
    ''' Holds the Scoreboard form instance that Button6 has already enlarged. It starts as Nothing,
    ''' so the first comparison never matches. Comparing references rather than keeping a flag lets
    ''' a newly created instance be grown again.
    ''' </summary>
    Dim crecido As Form
    ''' <summary>
    ''' Records the press point and, for the left button only, switches both Pic and the form to the
    ''' four-way move cursor. The empty Catch discards any exception so a press never surfaces an
    ''' error.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal _
   e As System.Windows.Forms.MouseEventArgs) Handles Pic.MouseDown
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

    Private Sub pic1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' TimeOfDay is a Date, which VB converts to text in the current culture's time format on
        ' each tick.
        Label1.Text = TimeOfDay

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Lets the user pick a media file, with the dialog opening in the scoreboard folder. On OK the
    ''' path becomes the only entry of ListBox1 and loads in the player. Cancel changes nothing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim s As String = "D:\channelHD\Scoreboard\"
        Dim openFileDialog1 As New OpenFileDialog()

        openFileDialog1 = New OpenFileDialog()

        openFileDialog1.Title = "Score Borad Title"
        openFileDialog1.InitialDirectory = s
        ' Each filter is a display text and a pattern separated by "|". The dialog starts on the
        ' first pair (*.mp4) because FilterIndex keeps its default, and the last pair accepts any
        ' file.
        openFileDialog1.Filter = "Video Files(*.mp4)|*.mp4|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.dat)|*.dat|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(*.mpeg)|*.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.webm)|*.webm|All Files(*.*)|*.*"

        If openFileDialog1.ShowDialog() = DialogResult.OK Then
            ' Setting TextBox1 already assigns the player URL through TextBox1_TextChanged, so the
            ' next line assigns the same path a second time.
            TextBox1.Text = openFileDialog1.FileName

            AxWindowsMediaPlayer1.URL = openFileDialog1.FileName
            ListBox1.Items.Clear()
            ListBox1.Items.Add(TextBox1.Text)
        End If

    End Sub


    ''' <summary>
    ''' Saves six settings in a fixed order: title, width, height, LPosscore, Tposscore, trans. For
    ''' each one the list box is reduced to its text box's current value, written to its file, and
    ''' reselected at index 0. Button4 repeats these steps.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ListBox1.Items.Clear()
        ListBox1.Items.Add(TextBox1.Text)


        ' Each counter starts at -1 so that the first pass of its loop selects index 0. Every list
        ' has its own counter.
        Dim a As Integer
        a = -1
        Dim m As Integer
        m = -1
        Dim t As Integer
        t = -1
        Dim l As Integer
        l = -1
        Dim o As Integer
        o = -1
        Dim w As Integer
        w = -1


        ' A StreamWriter opened with only a path overwrites the file, so afterwards the file holds
        ' just the lines of the list box.
        Dim sws As New StreamWriter("D:\channelHD\Scoreboard\ScTitle.txt")
        Dim selectid As Integer
        selectid = ListBox1.SelectedIndex
        Try
            ' The loop ends through an exception, not through its condition. With one item: a=-1
            ' selects index 0 and writes it, then a becomes 0. Since 0<>1, it next sets
            ' SelectedIndex=1, which is out of range and throws ArgumentOutOfRangeException. The
            ' condition would become false only at a=Count, but the assignment to index Count
            ' throws first.
            While a <> ListBox1.Items.Count
                ' Each selection fires ListBox1_SelectedIndexChanged, so writing the title list
                ' also sends each path to the player in turn.
                ListBox1.SelectedIndex = a + 1
                sws.WriteLine(ListBox1.SelectedItem)
                a = a + 1
            End While
        Catch ex As Exception
            ' Closing here flushes the buffered lines to disk and releases the file so Load can
            ' open it later. The selection saved before the loop is then put back.
            sws.Close()
            ListBox1.SelectedIndex = selectid

        End Try
        ' The string "0" converts implicitly to Integer. When the selection changes,
        ' SelectedIndexChanged copies the saved value back into TextBox1 and the player.
        ListBox1.SelectedIndex = "0"


        ListBox5.Items.Clear()
        ListBox5.Items.Add(TextBox8.Text)

        ' Same write pattern for width, which comes from TextBox8; ListBox5_SelectedIndexChanged
        ' is what pairs ListBox5 with TextBox8.
        Dim swq As New StreamWriter("D:\channelHD\Scoreboard\width.txt")
        Dim selwid As Integer
        selwid = ListBox5.SelectedIndex
        Try
            While m <> ListBox5.Items.Count
                ListBox5.SelectedIndex = m + 1
                swq.WriteLine(ListBox5.SelectedItem)
                m = m + 1
            End While
        Catch ex As Exception
            swq.Close()
            ListBox5.SelectedIndex = selwid

        End Try
        ListBox5.SelectedIndex = "0"


        ListBox6.Items.Clear()
        ListBox6.Items.Add(TextBox7.Text)

        ' Height pairs ListBox6 with TextBox7, the reverse numbering of the width pair above.
        Dim swsr As New StreamWriter("D:\channelHD\Scoreboard\height.txt")
        Dim selheg As Integer
        selheg = ListBox6.SelectedIndex
        Try
            While t <> ListBox6.Items.Count
                ListBox6.SelectedIndex = t + 1
                swsr.WriteLine(ListBox6.SelectedItem)
                t = t + 1
            End While
        Catch ex As Exception
            swsr.Close()
            ListBox6.SelectedIndex = selheg

        End Try
        ListBox6.SelectedIndex = "0"

        ListBox2.Items.Clear()
        ListBox2.Items.Add(TextBox2.Text)

        ' LPosscore.txt receives TextBox2's value by way of ListBox2, using counter o.
        Dim swos As New StreamWriter("D:\channelHD\Scoreboard\LPosscore.txt")
        Dim selLPos As Integer
        selLPos = ListBox2.SelectedIndex
        Try
            While o <> ListBox2.Items.Count
                ListBox2.SelectedIndex = o + 1
                swos.WriteLine(ListBox2.SelectedItem)
                o = o + 1
            End While
        Catch ex As Exception
            swos.Close()
            ListBox2.SelectedIndex = selLPos

        End Try
        ListBox2.SelectedIndex = "0"

        ListBox3.Items.Clear()
        ListBox3.Items.Add(TextBox3.Text)

        ' Tposscore.txt receives TextBox3's value by way of ListBox3, using counter l.
        Dim swps As New StreamWriter("D:\channelHD\Scoreboard\Tposscore.txt")
        Dim selTpos As Integer
        selTpos = ListBox3.SelectedIndex
        Try
            While l <> ListBox3.Items.Count
                ListBox3.SelectedIndex = l + 1
                swps.WriteLine(ListBox3.SelectedItem)
                l = l + 1
            End While
        Catch ex As Exception
            swps.Close()
            ListBox3.SelectedIndex = selTpos

        End Try
        ListBox3.SelectedIndex = "0"

        ListBox4.Items.Clear()
        ListBox4.Items.Add(TextBox4.Text)

        ' trans.txt receives TextBox4's value by way of ListBox4, using counter w.
        Dim swpps As New StreamWriter("D:\channelHD\Scoreboard\trans.txt")
        Dim seltran As Integer
        seltran = ListBox4.SelectedIndex
        Try
            While w <> ListBox4.Items.Count
                ListBox4.SelectedIndex = w + 1
                swpps.WriteLine(ListBox4.SelectedItem)
                w = w + 1
            End While
        Catch ex As Exception
            swpps.Close()
            ListBox4.SelectedIndex = seltran

        End Try
        ListBox4.SelectedIndex = "0"
        MsgBox("Score Board saved")
    End Sub

    ''' <summary>
    ''' Mirrors the selected path into TextBox1, whose TextChanged handler sets the URL; the Else
    ''' sets it again. An entry whose text is exactly "-1" shows a message box instead of loading.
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
    ''' The Handles clause, not the method name, ties this to the form's Load event. It fills every
    ''' list from its file, then selects index 0 so each paired text box shows the stored value.
    ''' </summary>
    Private Sub ChanelLogoset_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Making Label7 a child of Pic places it relative to Pic's client area and draws it inside
        ' Pic.
        Label7.Parent = Me.Pic


        ' Each file must already exist. Otherwise StreamReader throws FileNotFoundException or
        ' DirectoryNotFoundException, and nothing here catches it.
        Dim swsm As New StreamReader("D:\channelHD\Scoreboard\ScTitle.txt")
        ' Peek returns -1 only at the end of the stream, so every line, blank ones included,
        ' becomes a list item. A file written by the save buttons yields exactly one item.
        While swsm.Peek > -1
            ListBox1.Items.Add(swsm.ReadLine())
        End While
        swsm.Close()
        ' If the file was empty the list has no items, and selecting index 0 throws
        ' ArgumentOutOfRangeException, so the remaining files are not read.
        ListBox1.SelectedIndex = "0"
        Dim swsmq As New StreamReader("D:\channelHD\Scoreboard\width.txt")
        While swsmq.Peek > -1
            ListBox5.Items.Add(swsmq.ReadLine())
        End While
        swsmq.Close()
        ListBox5.SelectedIndex = "0"

        Dim swsmr As New StreamReader("D:\channelHD\Scoreboard\height.txt")
        While swsmr.Peek > -1
            ListBox6.Items.Add(swsmr.ReadLine())
        End While
        swsmr.Close()
        ListBox6.SelectedIndex = "0"

        Dim swsmo As New StreamReader("D:\channelHD\Scoreboard\LPosscore.txt")
        While swsmo.Peek > -1
            ListBox2.Items.Add(swsmo.ReadLine())
        End While
        swsmo.Close()
        ListBox2.SelectedIndex = "0"

        Dim swsmp As New StreamReader("D:\channelHD\Scoreboard\Tposscore.txt")
        While swsmp.Peek > -1
            ListBox3.Items.Add(swsmp.ReadLine())
        End While
        swsmp.Close()
        ListBox3.SelectedIndex = "0"

        Dim swsmt As New StreamReader("D:\channelHD\Scoreboard\trans.txt")
        While swsmt.Peek > -1
            ListBox4.Items.Add(swsmt.ReadLine())
        End While
        swsmt.Close()
        ListBox4.SelectedIndex = "0"

        ' Scstate.txt, Score.txt and sclogotran.txt are written by Button6, not by the save
        ' buttons.
        Dim swsmw As New StreamReader("D:\channelHD\Scoreboard\Scstate.txt")
        While swsmw.Peek > -1
            ListBox7.Items.Add(swsmw.ReadLine())
        End While
        swsmw.Close()
        ' ListBox7's handler has an empty body, so this selection only restores the list and
        ' leaves other controls unchanged.
        ListBox7.SelectedIndex = "0"

        Dim swsms As New StreamReader("D:\channelHD\Scoreboard\Score.txt")
        While swsms.Peek > -1
            ListBox8.Items.Add(swsms.ReadLine())
        End While
        swsms.Close()
        ' Selecting the stored score copies it into TextBox5 through
        ' ListBox8_SelectedIndexChanged.
        ListBox8.SelectedIndex = "0"

        Dim swsmw9 As New StreamReader("D:\channelHD\Scoreboard\sclogotran.txt")
        While swsmw9.Peek > -1
            ListBox9.Items.Add(swsmw9.ReadLine())
        End While
        swsmw9.Close()
        ListBox9.SelectedIndex = "0"

        ' The strings convert to integers, giving a 340 by 150 preview whatever size the designer
        ' set.
        AxWindowsMediaPlayer1.Height = "150"
        AxWindowsMediaPlayer1.Width = "340"

    End Sub

    ''' <summary>
    ''' Any change to TextBox1, whether typed or set in code, sends its text to the player as the
    ''' URL.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

        AxWindowsMediaPlayer1.URL = TextBox1.Text
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Hiding instead of closing keeps this form's lists, text boxes and player state for when
        ' it is shown again.
        frmmain3.Show()
        Me.Hide()

    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        TextBox2.Text = ListBox2.Text
    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged

        TextBox3.Text = ListBox3.Text
    End Sub

    ''' <summary>
    ''' Performs the same six saves as Button2. It also reveals CheckBox3 first, which gives access
    ''' to the score controls, and ends by closing and reopening the Scoreboard form.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        CheckBox3.Visible = True

        ListBox1.Items.Clear()
        ListBox1.Items.Add(TextBox1.Text)


        Dim a As Integer
        a = -1
        Dim m As Integer
        m = -1
        Dim t As Integer
        t = -1
        Dim l As Integer
        l = -1
        Dim o As Integer
        o = -1
        Dim w As Integer
        w = -1


        Dim sws As New StreamWriter("D:\channelHD\Scoreboard\ScTitle.txt")
        Dim selectid As Integer
        selectid = ListBox1.SelectedIndex
        Try
            While a <> ListBox1.Items.Count
                ListBox1.SelectedIndex = a + 1
                sws.WriteLine(ListBox1.SelectedItem)
                a = a + 1
            End While
        Catch ex As Exception
            sws.Close()
            ListBox1.SelectedIndex = selectid

        End Try
        ListBox1.SelectedIndex = "0"

        ListBox5.Items.Clear()
        ListBox5.Items.Add(TextBox8.Text)


        Dim swq As New StreamWriter("D:\channelHD\Scoreboard\width.txt")
        Dim selwid As Integer
        selwid = ListBox5.SelectedIndex
        Try
            While m <> ListBox5.Items.Count
                ListBox5.SelectedIndex = m + 1
                swq.WriteLine(ListBox5.SelectedItem)
                m = m + 1
            End While
        Catch ex As Exception
            swq.Close()
            ListBox5.SelectedIndex = selwid

        End Try
        ListBox5.SelectedIndex = "0"

        ListBox6.Items.Clear()
        ListBox6.Items.Add(TextBox7.Text)


        Dim swsr As New StreamWriter("D:\channelHD\Scoreboard\height.txt")
        Dim selheg As Integer
        selheg = ListBox6.SelectedIndex
        Try
            While t <> ListBox6.Items.Count
                ListBox6.SelectedIndex = t + 1
                swsr.WriteLine(ListBox6.SelectedItem)
                t = t + 1
            End While
        Catch ex As Exception
            swsr.Close()
            ListBox6.SelectedIndex = selheg

        End Try
        ListBox6.SelectedIndex = "0"

        ListBox2.Items.Clear()
        ListBox2.Items.Add(TextBox2.Text)


        Dim swos As New StreamWriter("D:\channelHD\Scoreboard\LPosscore.txt")
        Dim selLPos As Integer
        selLPos = ListBox2.SelectedIndex
        Try
            While o <> ListBox2.Items.Count
                ListBox2.SelectedIndex = o + 1
                swos.WriteLine(ListBox2.SelectedItem)
                o = o + 1
            End While
        Catch ex As Exception
            swos.Close()
            ListBox2.SelectedIndex = selLPos

        End Try
        ListBox2.SelectedIndex = "0"

        ListBox3.Items.Clear()
        ListBox3.Items.Add(TextBox3.Text)


        Dim swps As New StreamWriter("D:\channelHD\Scoreboard\Tposscore.txt")
        Dim selTpos As Integer
        selTpos = ListBox3.SelectedIndex
        Try
            While l <> ListBox3.Items.Count
                ListBox3.SelectedIndex = l + 1
                swps.WriteLine(ListBox3.SelectedItem)
                l = l + 1
            End While
        Catch ex As Exception
            swps.Close()
            ListBox3.SelectedIndex = selTpos

        End Try
        ListBox3.SelectedIndex = "0"

        ListBox4.Items.Clear()
        ListBox4.Items.Add(TextBox4.Text)

        Dim swpps As New StreamWriter("D:\channelHD\Scoreboard\trans.txt")
        Dim seltran As Integer
        seltran = ListBox4.SelectedIndex
        Try
            While w <> ListBox4.Items.Count
                ListBox4.SelectedIndex = w + 1
                swpps.WriteLine(ListBox4.SelectedItem)
                w = w + 1
            End While
        Catch ex As Exception
            swpps.Close()
            ListBox4.SelectedIndex = seltran

        End Try
        ListBox4.SelectedIndex = "0"
        MsgBox("Score Board Updated")
        ' Scoreboard is used as a default form instance. If Close disposes it, the next reference
        ' creates a fresh form, which no longer matches crecido in Button6.
        Scoreboard.Close()
        Scoreboard.Show()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        PlayControl.Show()
        ' Unlike Button3's Hide, Close ends this form's session.
        Me.Close()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged
        TextBox4.Text = ListBox4.Text
    End Sub

    ''' <summary>
    ''' Checked shows Scoreboard's Panel1, the score box and its apply button. Unchecked hides only
    ''' the panel and the box, so Button6 stays visible once shown.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged

        If CheckBox3.CheckState = Windows.Forms.CheckState.Checked Then

            Scoreboard.Panel1.Visible = True
            TextBox5.Visible = True
            Button6.Visible = True

        Else

            Scoreboard.Panel1.Visible = False
            TextBox5.Visible = False
        End If

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        ' Process.Start hands the address to the system's default handler for web links.
        Process.Start("http://www.vendor.example")
    End Sub

    Private Sub Label7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        ' Aqua on hover and Cornsilk on leave make the label behave like a link.
        Label7.ForeColor = Color.Aqua
    End Sub
    Private Sub Label7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Label7.ForeColor = Color.Cornsilk
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click

    End Sub

    Private Sub AxWindowsMediaPlayer1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AxWindowsMediaPlayer1.Enter

    End Sub

    Private Sub Pic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic.Click

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged

    End Sub

    Private Sub ListBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox6.SelectedIndexChanged
        TextBox7.Text = ListBox6.Text
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged

    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged

    End Sub

    Private Sub ListBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox5.SelectedIndexChanged
        TextBox8.Text = ListBox5.Text
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Applies and stores the score. CheckBox3's state, TextBox5's text and CheckBox1's state each
    ''' become the only item of ListBox7, ListBox8 and ListBox9. The score and a background colour
    ''' go to Scoreboard.TextBox4, and the three lists are written with the same exception-ended
    ''' loop as the save buttons.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ListBox7.Items.Clear()
        ListBox8.Items.Clear()
        ListBox9.Items.Clear()

        ' The list holds the CheckState value itself. WriteLine(Object) later writes its ToString,
        ' which is the enum name, such as "Checked".
        ListBox7.Items.Add(CheckBox3.CheckState)
        ListBox8.Items.Add(TextBox5.Text)
        ListBox9.Items.Add(CheckBox1.CheckState)
        ' Checked gives the score box a black background; Unchecked or Indeterminate give
        ' chocolate.
        If CheckBox1.CheckState = Windows.Forms.CheckState.Checked Then
            Scoreboard.TextBox4.BackColor = Color.Black
        Else
            Scoreboard.TextBox4.BackColor = Color.Chocolate
        End If
        ' The live scoreboard grows by 50 once for each scoreboard instance.
        If Not Object.ReferenceEquals(crecido, Scoreboard) Then
            Scoreboard.Height += 50
            ' Storing the instance after growing it stops repeated clicks from adding another 50
            ' to the same form. A form recreated by Button4 compares unequal and grows once.
            crecido = Scoreboard
        End If

        Scoreboard.TextBox4.Text = TextBox5.Text
        ' CheckBox1 is shown only after the first apply, so that first apply saves whatever state
        ' the designer gave it.
        CheckBox1.Visible = True
        Dim a As Integer
        a = -1
        Dim s As Integer
        s = -1
        Dim t As Integer
        t = -1

        ' Overwrites Scstate.txt. With one item the loop writes index 0, then selecting index 1
        ' throws and the Catch closes the file.
        Dim swsmo4 As New StreamWriter("D:\channelHD\Scoreboard\Scstate.txt")
        Dim selScsate As Integer
        selScsate = ListBox7.SelectedIndex
        Try
            While a <> ListBox7.Items.Count
                ListBox7.SelectedIndex = a + 1
                swsmo4.WriteLine(ListBox7.SelectedItem)
                a = a + 1
            End While
        Catch ex As Exception
            swsmo4.Close()
            ListBox7.SelectedIndex = selScsate

        End Try
        ListBox7.SelectedIndex = "0"

        Dim swsmo5 As New StreamWriter("D:\channelHD\Scoreboard\Score.txt")
        Dim selScore As Integer
        selScore = ListBox8.SelectedIndex
        Try
            While s <> ListBox8.Items.Count
                ListBox8.SelectedIndex = s + 1
                swsmo5.WriteLine(ListBox8.SelectedItem)
                s = s + 1
            End While
        Catch ex As Exception
            swsmo5.Close()
            ListBox8.SelectedIndex = selScore

        End Try
        ' Reselecting index 0 in ListBox8 copies the saved score back into TextBox5.
        ListBox8.SelectedIndex = "0"

        Dim swsmo6 As New StreamWriter("D:\channelHD\Scoreboard\sclogotran.txt")
        Dim selScoT As Integer
        selScoT = ListBox9.SelectedIndex
        Try
            While t <> ListBox9.Items.Count
                ListBox9.SelectedIndex = t + 1
                swsmo6.WriteLine(ListBox9.SelectedItem)
                t = t + 1
            End While
        Catch ex As Exception
            swsmo6.Close()
            ListBox9.SelectedIndex = selScoT

        End Try
        ' ListBox9's handler is empty, so this selection has no effect beyond the list itself.
        ListBox9.SelectedIndex = "0"
    End Sub

    Private Sub TextBox6_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

    Private Sub CheckBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click

    End Sub

    Private Sub ListBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox8.SelectedIndexChanged
        TextBox5.Text = ListBox8.Text
    End Sub

    Private Sub ListBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox7.SelectedIndexChanged

    End Sub

    Private Sub ListBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox9.SelectedIndexChanged

    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Drives the playlist on each Timer2 tick: it applies the mute box, and when the player
    ''' reports Stopped it moves ListBox1 to the next entry and loads it.
    ''' </summary>
    Private Sub Timer2_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' CheckBox2 controls both muting here and, in the Catch, whether playback starts over from
        ' the first entry.
        If (CheckBox2.Checked = True) Then
            AxWindowsMediaPlayer1.settings.mute = True
        Else
            AxWindowsMediaPlayer1.settings.mute = False
        End If

        Try
            Dim a As Integer
            a = ListBox1.SelectedIndex
            ' Only the Stopped state advances; any other play state leaves the selection as it is.
            If AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then

                ' With two entries at index 1, a=1, and selecting index 2 throws
                ' ArgumentOutOfRangeException before the URL changes, so control moves to the
                ' Catch. With nothing selected, a is -1 and the first entry is chosen.
                ListBox1.SelectedIndex = a + 1
                ' The selection change above has already sent the path to the player through
                ' ListBox1_SelectedIndexChanged; this line assigns it again.
                AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem

                ' Start on a timer that is already running leaves it ticking at its interval.
                Timer2.Start()

            Else
                Timer2.Start()

            End If
        Catch ex As Exception
            ' At the end of the list, a checked CheckBox2 reloads the first entry so the list
            ' repeats. Otherwise the empty URL set last replaces any path the selection change
            ' loaded. If ListBox1 is empty, selecting index 0 here throws again, and nothing
            ' catches it.
            If (CheckBox2.Checked = True) Then
                ListBox1.SelectedIndex = "0"
                AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
            Else
                ListBox1.SelectedIndex = "0"
                AxWindowsMediaPlayer1.URL = ""
            End If

        End Try
    End Sub
End Class
