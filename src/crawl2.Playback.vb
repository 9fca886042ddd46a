' Drives playback of stored crawl records in a borderless, draggable window, and saves new records
' to the database. A chain of one-shot timers moves through a record. Timer5 sizes and places the
' window and starts either the banner (watched by Timer2) or the scrolling picture (moved by
' Timer3). Both finish through Timer10/Timer11, which slide the window out and back, or go
' straight to Timer6, which moves to the next record. Timer7 wraps back to the first record. The
' timers share inc (zero-based record index), MaxRows and the position lists ListBox1 to ListBox3,
' which are also written to text files so that position and record number persist.
Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.DirectX.AudioVideoPlayback
Imports WMPLib


Partial Public Class crawl2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writing lg2pos raises lg2pos_TextChanged, which echoes the value back to TrackBar10 and
    ''' moves AxWindowsMediaPlayer3. Both branches here set Left to the slider value, zero included.
    ''' </summary>
    Private Sub TrackBar10_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar10.Scroll
        lg2pos.Text = TrackBar10.Value.ToString
        If lg2pos.Text = "0" Then
            AxWindowsMediaPlayer3.Left = 0
        Else
            AxWindowsMediaPlayer3.Left = lg2pos.Text
        End If
    End Sub

    ''' <summary>
    ''' The text is converted implicitly to Integer, so it must be numeric and inside TrackBar4's
    ''' range. One value drives both the slider and Pic's vertical position.
    ''' </summary>
    Private Sub scpos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scpos.TextChanged
        TrackBar4.Value = scpos.Text
        Pic.Top = scpos.Text

    End Sub

    Private Sub Button15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Same pairing as scpos: the text sets TrackBar6 and the horizontal position of
    ''' AxWindowsMediaPlayer2, so it must be an integer in the slider's range.
    ''' </summary>
    Private Sub lg1pos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lg1pos.TextChanged
        TrackBar6.Value = lg1pos.Text
        AxWindowsMediaPlayer2.Left = lg1pos.Text

    End Sub

    ''' <summary>
    ''' The text sets TrackBar8 and compname's vertical position, with the same numeric and range
    ''' requirement.
    ''' </summary>
    Private Sub cnpos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cnpos.TextChanged
        TrackBar8.Value = cnpos.Text
        compname.Top = cnpos.Text
    End Sub

    Private Sub lg2pos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lg2pos.TextChanged
        ' Empty text is skipped because converting "" to Integer for the slider would throw, which
        ' happens while the field is being cleared or retyped.
        If lg2pos.Text = "" Then Exit Sub
        TrackBar10.Value = lg2pos.Text
        AxWindowsMediaPlayer3.Left = lg2pos.Text
    End Sub

    ''' <summary>
    ''' Inserts the on-screen settings as a new row of the "crawl2" table, reloads the table to
    ''' refresh MaxRows, and returns the form to browsing state.
    ''' </summary>
    Private Sub Button15_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' Both branches do the same insert. Nothing happens only when rows exist and inc is -1.
        If MaxRows = "0" Then
            ' The command builder attaches to da so that da.Update can generate the INSERT from
            ' the adapter's select command; cb is not used otherwise.
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            Dim dr As DataRow
            ' Each column takes the text of one control. Positions and media settings are stored
            ' as strings in the table's own column names.
            dr = ds.Tables("crawl2").NewRow()
            dr("FirstName") = txtbn.Text
            dr("Surname") = bnpos.Text
            dr("Address1") = txtcn.Text
            dr("Address2") = cnpos.Text
            dr("Address3") = txtsc.Text
            dr("Postcode") = scpos.Text
            dr("Phone") = txtlg1.Text
            dr("Email") = lg1pos.Text
            dr("ex1") = txtlg2.Text
            dr("ex2") = lg2pos.Text
            dr("ex3") = txtcsw.Text
            dr("ex4") = txtcsh.Text
            dr("ex5") = txtcsa.Text
            dr("ex6") = speed.Text
            dr("ex7") = bnpos1.Text
            dr("ex8") = autopos.Text
            dr("ex9") = bit.Text
            dr("ex10") = txtmstyle.Text
            dr("ex11") = txttrans.Text


            ds.Tables("crawl2").Rows.Add(dr)
            ' Update writes only the newly added row. The table is then cleared and refilled below
            ' so that MaxRows counts what is actually stored.
            da.Update(ds, "crawl2")
            MsgBox("New File added Succesfully")

            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= " & "D:\channelHD\Data\crawl2.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()
            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= " & "D:\channelHD\Data\crawl2.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()

            ' Clearing before Fill stops the rows from being appended a second time. With 4 stored
            ' rows, the refill gives 5, and both labels show 5.
            ds.Tables("crawl2").Clear()
            da.Fill(ds, "crawl2")
            MaxRows = ds.Tables("crawl2").Rows.Count
            Label10.Text = (MaxRows)
            Label9.Text = (MaxRows)
            con.Close()

            ' Browsing state: add and navigation buttons on, update, edit and delete off until a
            ' record is chosen.
            btnComit.Enabled = False
            btnAddNew1.Enabled = True
            btnUpdate.Enabled = False
            btnedit.Enabled = False
            btnDelete.Enabled = False
            Button7.Enabled = True
            Button8.Enabled = True
            Button9.Enabled = True
            Button10.Enabled = True
            Button16.Enabled = True
            Button17.Enabled = True
            Button18.Enabled = True
            Button19.Enabled = True

        ElseIf Not inc = -1 Then

            Dim cb As New OleDb.OleDbCommandBuilder(da)
            Dim dr As DataRow
            dr = ds.Tables("crawl2").NewRow()
            dr("FirstName") = txtbn.Text
            dr("Surname") = bnpos.Text
            dr("Address1") = txtcn.Text
            dr("Address2") = cnpos.Text
            dr("Address3") = txtsc.Text
            dr("Postcode") = scpos.Text
            dr("Phone") = txtlg1.Text
            dr("Email") = lg1pos.Text
            dr("ex1") = txtlg2.Text
            dr("ex2") = lg2pos.Text
            dr("ex3") = txtcsw.Text
            dr("ex4") = txtcsh.Text
            dr("ex5") = txtcsa.Text
            dr("ex6") = speed.Text
            dr("ex7") = bnpos1.Text
            dr("ex8") = autopos.Text
            dr("ex9") = bit.Text
            dr("ex10") = txtmstyle.Text
            dr("ex11") = txttrans.Text


            ds.Tables("crawl2").Rows.Add(dr)
            da.Update(ds, "crawl2")
            MsgBox("New File added Succesfully")

            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= " & "D:\channelHD\Data\crawl2.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()
            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= " & "D:\channelHD\Data\crawl2.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()

            ds.Tables("crawl2").Clear()
            da.Fill(ds, "crawl2")
            MaxRows = ds.Tables("crawl2").Rows.Count
            Label10.Text = (MaxRows)
            Label9.Text = (MaxRows)
            con.Close()

            btnComit.Enabled = False
            btnAddNew1.Enabled = True
            btnUpdate.Enabled = False
            btnedit.Enabled = False
            btnDelete.Enabled = False
            Button7.Enabled = True
            Button8.Enabled = True
            Button9.Enabled = True
            Button10.Enabled = True
            Button16.Enabled = True
            Button17.Enabled = True
            Button18.Enabled = True
            Button19.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the editor tab for the current record and disables navigation so inc cannot change
    ''' while editing. btnedit is hidden rather than disabled, and btnUpdate is shown so the change
    ''' can be saved.
    ''' </summary>
    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click

        TabControl1.Visible = True

        btnAddNew1.Enabled = False
        btnedit.Visible = False
        btnDelete.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False
        Button10.Enabled = False
        Button16.Enabled = False
        Button17.Enabled = False
        Button18.Enabled = False
        Button19.Enabled = False

        speed.Enabled = True
        bit.Enabled = True

        Piccn.Visible = False
        Picbn.Visible = False
        btnUpdate.Visible = True
    End Sub

    ''' <summary>
    ''' Moves to the last record first, so inc becomes MaxRows - 1 (5 rows give inc 4). The fields
    ''' are then overwritten with defaults for a new entry.
    ''' </summary>
    Private Sub btnAddNew1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew1.Click

        TabControl1.Visible = True

        If Not (inc = MaxRows - 1) Then
            inc = MaxRows - 1
            NavigateRecords()
        End If

        btnAddNew1.Enabled = False
        btnUpdate.Enabled = False
        btnedit.Enabled = False
        btnDelete.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False
        Button10.Enabled = False
        Button16.Enabled = False
        Button17.Enabled = False
        Button18.Enabled = False
        Button19.Enabled = False

        ' Timer3 subtracts speed from Pic.Left on each tick and uses bit as its interval in
        ' milliseconds, so the defaults 6 and 10 crawl 6 pixels every 10 ms.
        txtbn.Text = (0)
        bnpos.Text = (0)
        txtcn.Text = (0)
        cnpos.Text = (0)
        txtsc.Text = (0)
        scpos.Text = (70)
        txtlg1.Text = (0)
        lg1pos.Text = (0)
        txtlg2.Text = (0)
        lg2pos.Text = (867)
        txtcsw.Text = (1280)
        txtcsh.Text = (140)
        txtcsa.Text = (0)
        speed.Text = (6)
        bnpos1.Text = (0)
        bit.Text = (10)

        ' The previews are hidden so that none of the record just navigated to stays on screen
        ' while the new entry is filled in.
        banner.Visible = False
        Pic.Visible = False
        AxWindowsMediaPlayer2.Visible = False
        AxWindowsMediaPlayer3.Visible = False


    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click

    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Polls the banner player. Once it has stopped, the URL is cleared so it does not start again,
    ''' and the exit route is chosen.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If banner.playState = WMPLib.WMPPlayState.wmppsStopped Then
            banner.URL = ""

            ' txtmstyle "1" slides the window out and back through Timer10 and Timer11. Any other
            ' number goes straight to Timer6. Text that is not numeric throws here.
            If txtmstyle.Text = 1 Then
                Timer10.Enabled = True
            Else
                Timer6.Enabled = True
            End If

            Timer2.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Crawl engine: each tick moves Pic left by speed pixels until its right edge passes the
    ''' window's left edge.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' l and k are reread on every tick, so editing speed or bit changes the crawl while it
        ' runs.
        l = bit.Text
        k = speed.Text
        ' Example: Pic starts at Left 1280 and is 2000 wide, with speed 6. It moves while Left >
        ' -2000, which is about 3280 / 6 = 547 ticks.
        If Pic.Left > 0 - Pic.Width Then
            Timer3.Interval = l

            Pic.Left = Pic.Left - k

            ' Timer16 is re-armed on every tick, so all players are muted again shortly after any
            ' restart.
            Timer16.Enabled = True
            ' A player that has stopped is given its URL again and replayed, so the clips loop for
            ' as long as the text crawls.
            If compname.playState = WMPLib.WMPPlayState.wmppsStopped Then
                compname.URL = txtcn.Text
                compname.Ctlcontrols.play()
                compname.settings.mute = True
            End If
            If AxWindowsMediaPlayer2.playState = WMPLib.WMPPlayState.wmppsStopped Then
                AxWindowsMediaPlayer2.URL = txtlg1.Text
                AxWindowsMediaPlayer2.Ctlcontrols.play()
                AxWindowsMediaPlayer2.settings.mute = True
            End If
            If AxWindowsMediaPlayer3.playState = WMPLib.WMPPlayState.wmppsStopped Then
                AxWindowsMediaPlayer3.URL = txtlg2.Text
                AxWindowsMediaPlayer3.Ctlcontrols.play()
                AxWindowsMediaPlayer3.settings.mute = True
            End If

        Else
            ' Once Pic is fully off the left side, it is reset, the clips are stopped by clearing
            ' their URLs, and the same exit route as Timer2 is taken.
            Pic.Left = 1280
            compname.URL = ""
            AxWindowsMediaPlayer2.URL = ""
            AxWindowsMediaPlayer3.URL = ""

            If txtmstyle.Text = 1 Then
                Timer10.Enabled = True
            Else
                Timer6.Enabled = True
            End If

            Timer3.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Clears all media and, unless at the last record, advances inc and hands over to Timer5. At
    ''' the last record nothing advances and Timer4 stays enabled.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        banner.URL = ""
        Pic.Visible = False
        AxWindowsMediaPlayer2.URL = ""
        AxWindowsMediaPlayer3.URL = ""


        If Not inc = MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
            Label9.Text = (inc + 1)
            Timer4.Enabled = False

            Timer5.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Starts the display of the current record: it places the window, then starts the banner
    ''' and/or the crawl.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        ' With no records, the message is shown and End terminates the whole application.
        If MaxRows = "0" Then

            MsgBox("Please Settings Crawler")
            End
        End If

        ' ListBox2 and ListBox3 each hold one saved coordinate (left, top). Selecting item 0 puts
        ' it into Text for the labels.
        ListBox2.SelectedIndex = "0"
        ListBox3.SelectedIndex = "0"
        Label18.Text = ListBox2.Text
        Label19.Text = ListBox3.Text

        ' The window is sized to PictureBox9 plus 2 pixels. With autopos "1" it sits on the bottom
        ' edge: a height of 140 gives n = 142 and Top = 720 - 142 = 578.
        n = PictureBox9.Height + 2
        Height = n
        Width = PictureBox9.Width
        Me.Left = Label18.Text
        Me.Opacity = txttrans.Text
        If autopos.Text = 1 Then
            Me.Top = 720 - n
        Else
            Me.Top = Label19.Text
        End If

        Label6.Text = 0
        Label15.Text = 0

        ' The banner and crawl branches are independent. If both are visible, both start, and
        ' either one disables Timer5.
        If banner.Visible = True Then
            Timer15.Enabled = True
            banner.Left = 0
            banner.Ctlcontrols.play()
            banner.settings.mute = True


            Timer2.Enabled = True

            Timer5.Enabled = False

        End If

        ' Pic starts at the window's right edge. A value of "0" in a media field means no clip, so
        ' that player is hidden.
        If Pic.Visible = True Then
            Timer15.Enabled = True
            Pic.Left = Me.Width

            If txtcn.Text = "0" Then
                compname.Visible = False
            Else
                compname.URL = txtcn.Text
                compname.Ctlcontrols.play()
                compname.settings.mute = True
            End If


            If txtlg1.Text = "0" Then
                AxWindowsMediaPlayer2.Visible = False
            Else

                ' No URL is set here for this player. It plays whatever URL it already holds, and
                ' Timer3 assigns txtlg1 once it reports stopped.
                AxWindowsMediaPlayer2.Ctlcontrols.play()
                AxWindowsMediaPlayer2.settings.mute = True
            End If


            If txtlg2.Text = "0" Then
                AxWindowsMediaPlayer3.Visible = False
            Else

                AxWindowsMediaPlayer3.Ctlcontrols.play()
                AxWindowsMediaPlayer3.settings.mute = True
            End If

            Timer3.Enabled = True

            Timer5.Enabled = False

        End If


    End Sub

    ''' <summary>
    ''' Advances to the next record and restarts Timer5. At the last record it hands over to Timer7
    ''' to wrap around.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        If Not inc = MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
            Label9.Text = (inc + 1)
            Timer5.Enabled = True
            Timer6.Enabled = False


        Else
            Timer7.Enabled = True
            Timer6.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' With no rows, MaxRows - 1 is -1. Otherwise this wraps to the first record, navigating only when
    ''' inc is not already 0, and restarts Timer5.
    ''' </summary>
    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick

        If MaxRows = "0" Then
            If Not inc = MaxRows - 1 Then
                inc = inc + 1
                NavigateRecords()
                Label9.Text = (inc + 1)
                Timer7.Enabled = False
                Timer5.Enabled = True
            End If
        Else
            If Not inc = 0 Then
                inc = 0
                NavigateRecords()
                Label9.Text = (inc + 1)

                Timer7.Enabled = False
                Timer5.Enabled = True

            Else
                ' inc is already 0, so NavigateRecords is skipped and the txtbn TextChanged
                ' handler is called directly before playback restarts.
                txtbn_TextChanged_1(txtbn, EventArgs.Empty)
                Timer7.Enabled = False
                Timer5.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stops the sequencing timers 2 to 7, 10 and 11 and re-enables editing.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Timer2.Enabled = False
        Timer3.Enabled = False
        Timer4.Enabled = False
        Timer5.Enabled = False
        Timer6.Enabled = False
        Timer7.Enabled = False
        Timer10.Enabled = False
        Timer11.Enabled = False
        btnAddNew1.Enabled = True
        btnedit.Enabled = True
        btnDelete.Enabled = True
        Button7.Enabled = True
        Button8.Enabled = True
        Button9.Enabled = True
        Button10.Enabled = True
        Button16.Enabled = True
        Button17.Enabled = True
        Button18.Enabled = True

        ' Restores the Piccn and Picbn pictures hidden by btnedit.
        Piccn.Visible = True
        Picbn.Visible = True
        btnUpdate.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows the current zero-based record index inc.
    ''' </summary>
    Private Sub Button20_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Label21.Text = inc
    End Sub

    ''' <summary>
    ''' Writes ListBox1's items to the record-number file and then terminates the application with
    ''' End.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click

        Dim index As Integer = -1
        Dim selectedListIndex As Integer
        Dim file As System.IO.StreamWriter
        file = New System.IO.StreamWriter("D:\channelHD\data\datapos2.txt")

        selectedListIndex = ListBox1.SelectedIndex

        Try
            ' index starts at -1, so each item is selected and written in turn. Setting
            ' SelectedIndex to Items.Count throws: with one item, the second pass sets index 1 and
            ' fails. The Catch then closes the writer and restores the selection.
            Do Until index = ListBox1.Items.Count
                ListBox1.SelectedIndex = index + 1
                file.WriteLine(ListBox1.SelectedItem)

                index = index + 1
            Loop

        Catch ex As Exception
            file.Close()
            ListBox1.SelectedIndex = selectedListIndex
        End Try
        End

    End Sub

    ''' <summary>
    ''' CheckState converts to its number, so Checked gives "1" and Unchecked gives "0".
    ''' autopos_TextChanged then sets the box back consistently.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        autopos.Text = CheckBox1.CheckState
    End Sub

    ''' <summary>
    ''' Any text other than "1", including "2" from the indeterminate state, unchecks the box.
    ''' </summary>
    Private Sub autopos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autopos.TextChanged
        If autopos.Text = "1" Then
            CheckBox1.CheckState = CheckState.Checked
        Else
            CheckBox1.CheckState = CheckState.Unchecked
        End If

    End Sub

    Private Sub speed_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click

    End Sub

    ''' <summary>
    ''' Mirrors the displayed record number into datapos.
    ''' </summary>
    Private Sub Label9_ChangeUICues(ByVal sender As Object, ByVal e As System.Windows.Forms.UICuesEventArgs) Handles Label9.ChangeUICues
        datapos.Text = Label9.Text
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click

    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click

    End Sub


    ''' <summary>
    ''' Restores the saved record. ListBox1 holds a 1-based number, and when its selection text is
    ''' empty, "1" is used.
    ''' </summary>
    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick


        If ListBox1.Text = "" Then
            ListBox1.Items.Add("1")
            ListBox1.SelectedIndex = "0"
        Else
            ListBox1.Items.Add(datapos1.Text)
            ' Index 0 is selected, so if ListBox1 already held items, the first existing item is
            ' used rather than the one just added.
            ListBox1.SelectedIndex = "0"
        End If
        ' The 1-based value is converted to zero-based: "3" gives inc 2, and Label9 shows 3 again.
        inc = ListBox1.Text - 1
        NavigateRecords()
        Label9.Text = (inc + 1)
        Timer5.Enabled = True
        btnAddNew1.Enabled = False
        btnedit.Enabled = False
        btnDelete.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False
        Button10.Enabled = False
        Button16.Enabled = False
        Button17.Enabled = True
        btnUpdate.Enabled = False

        Timer8.Enabled = False

    End Sub

    Private Sub bit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bit.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Records where inside the form the mouse was pressed, so that dragging keeps that point under
    ''' the cursor.
    ''' </summary>
    Private Sub crawl1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        Try
            izquierda = e.X
            alto = e.Y
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' The form moves by the cursor's offset from the grab point. Pressing at X 30 and moving to X
    ''' 40 shifts Left by 10.
    ''' </summary>
    Private Sub crawl1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.Location = New Point(Me.Left + e.X - izquierda, Me.Top + e.Y - alto)

        End If
    End Sub
    ''' <summary>
    ''' On release, the form's new position is stored in Label18/Label19, the lists and the
    ''' left-position file.
    ''' </summary>
    Private Sub crawl1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        Dim r1 As Rectangle
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.Cursor = Cursors.SizeAll
            Label18.Text = Me.Location.X.ToString
            Label19.Text = Me.Location.Y.ToString
        End If

        If no = True Then
            Cursor.Clip = r1
            no = False ' notice the execution of the sub
        End If
        Me.Cursor = Cursors.Default


        ' Each list is reset to a single entry, so the files and Timer5 read only the new
        ' coordinate.
        ListBox2.Items.Clear()
        ListBox3.Items.Clear()
        ListBox2.Items.Add(Label18.Text)
        ListBox3.Items.Add(Label19.Text)

        ' The same write loop as Button17: the writer is closed in the Catch reached past the last
        ' item. The top coordinate is written one tick later by Timer9.
        Dim index As Integer = -1
        Dim selectedListIndex As Integer
        Dim file As System.IO.StreamWriter
        file = New System.IO.StreamWriter("D:\channelHD\crawlpos2\crawlposL1.txt")

        selectedListIndex = ListBox2.SelectedIndex

        Try
            Do Until index = ListBox2.Items.Count

                ListBox2.SelectedIndex = index + 1
                file.WriteLine(ListBox2.SelectedItem)

                index = index + 1
            Loop

        Catch ex As Exception
            file.Close()
            ListBox2.SelectedIndex = selectedListIndex
        End Try

        ListBox2.SelectedIndex = "0"
        Timer9.Enabled = True

    End Sub
    ''' <summary>
    ''' Writes the top coordinate from ListBox3 to its own file, then stops itself.
    ''' </summary>
    Private Sub Timer9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer9.Tick
        Dim r1 As Rectangle

        If no = True Then
            Cursor.Clip = r1
            no = False ' notice the execution of the sub
        End If
        Me.Cursor = Cursors.Default

        ListBox3.Items.Clear()
        ListBox3.Items.Add(Label19.Text)

        Dim index As Integer = -1
        Dim selectedListIndex As Integer
        Dim file As System.IO.StreamWriter
        file = New System.IO.StreamWriter("D:\channelHD\crawlpos2\crawlposT1.txt")

        selectedListIndex = ListBox3.SelectedIndex

        Try
            Do Until index = ListBox3.Items.Count
                ListBox3.SelectedIndex = index + 1
                file.WriteLine(ListBox3.SelectedItem)

                index = index + 1
            Loop

        Catch ex As Exception
            file.Close()
            ListBox3.SelectedIndex = selectedListIndex
        End Try

        ListBox3.SelectedIndex = "0"

        Timer9.Enabled = False

    End Sub

    ''' <summary>
    ''' Slides the window left by 100 pixels per tick. With Width 1280 from Left 0, it passes -1200,
    ''' then -1300, is then clamped to -1280, and Timer11 takes over.
    ''' </summary>
    Private Sub Timer10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer10.Tick
        If Me.Left > 0 - Me.Width Then
            Timer10.Interval = 1
            Me.Left = Me.Left - 100
        Else
            Me.Left = (0 - Me.Width)
            Timer11.Enabled = True

            Timer10.Enabled = False
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txttrans_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttrans.TextChanged

    End Sub

    ''' <summary>
    ''' Hides all players and slides the window back right by 50 pixels per tick. From -1280 it
    ''' reaches -30, then 20, and only then snaps to the saved left coordinate in Label18 before
    ''' Timer6 moves on.
    ''' </summary>
    Private Sub Timer11_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer11.Tick

        banner.Visible = False
        compname.Visible = False
        AxWindowsMediaPlayer2.Visible = False
        AxWindowsMediaPlayer3.Visible = False


        If Me.Left < 0 Then
            Timer11.Interval = 1
            Me.Left = Me.Left + 50


        Else
            Me.Left = Label18.Text
            Timer6.Enabled = True
            Timer11.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' With no records, the window is pushed down to Top 700 and the chain stays stopped. Otherwise
    ''' playback starts at Timer5.
    ''' </summary>
    Private Sub Timer12_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer12.Tick

        If MaxRows = 0 Then
            Me.Top = 700


            Timer12.Enabled = False

        Else
            Timer5.Enabled = True
            Timer12.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Same check as Timer12, but with records present it starts at Timer8, which first restores
    ''' the saved record number.
    ''' </summary>
    Private Sub Timer13_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer13.Tick

        If MaxRows = 0 Then
            Me.Top = 700


            Timer13.Enabled = False

        Else
            Timer8.Enabled = True
            Timer13.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Saves the current 1-based record number from Label9, through the same single-item write
    ''' loop, into the file that Button17 writes. ListBox2/ListBox3 are reset to the current
    ''' position labels.
    ''' </summary>
    Private Sub Timer15_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer15.Tick

        ListBox1.Items.Clear()

        ListBox1.Items.Add(Label9.Text)

        ListBox1.SelectedIndex = 0

        Dim index As Integer = -1
        Dim selectedListIndex As Integer
        Dim file As System.IO.StreamWriter
        file = New System.IO.StreamWriter("D:\channelHD\data\datapos2.txt")

        selectedListIndex = ListBox1.SelectedIndex

        Try
            Do Until index = ListBox1.Items.Count
                ListBox1.SelectedIndex = index + 1
                file.WriteLine(ListBox1.SelectedItem)

                index = index + 1
            Loop

        Catch ex As Exception
            file.Close()
            ListBox1.SelectedIndex = selectedListIndex
        End Try

        ListBox2.Items.Clear()
        ListBox3.Items.Clear()
        ListBox2.Items.Add(Label18.Text)
        ListBox3.Items.Add(Label19.Text)
        Timer15.Enabled = False

    End Sub

    ''' <summary>
    ''' One-shot mute of all four players, re-armed by Timer3 and Timer5 after each play call.
    ''' </summary>
    Private Sub Timer16_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer16.Tick
        banner.settings.mute = True
        compname.settings.mute = True
        AxWindowsMediaPlayer2.settings.mute = True
        AxWindowsMediaPlayer3.settings.mute = True
        Timer16.Enabled = False

    End Sub

End Class
