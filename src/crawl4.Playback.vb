' Implements the form's record editing and its timer-driven playback loop. Editing fills text
' boxes and sliders, and Button15 writes them as a new row through da and ds, then refills ds and
' resets MaxRows. Playback starts from Timer12 or Timer13 and runs through Timer5, which shows the
' record at inc either as a played banner (watched by Timer2) or as a scrolling Pic (moved by
' Timer3). When that finishes, a txtmstyle of 1 routes through Timer10 and Timer11 to slide the
' form out and back; any other value goes straight to Timer6. Timer6 then advances inc, or hands
' to Timer7 to wrap to the first record, and restarts Timer5. The shared state is inc, MaxRows,
' Label9, Label18 and Label19, and the current position and record number are copied to text files
' through ListBox1 to ListBox3.
Imports System.Management
Imports System.IO
Imports System.Data.OleDb
Imports WMPLib
Partial Public Class crawl4
    Inherits System.Windows.Forms.Form

    Private Sub TrackBar10_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar10.Scroll
        ' Mirrors the slider into lg2pos; assigning the text then raises lg2pos_TextChanged, which
        ' also moves the player.
        lg2pos.Text = TrackBar10.Value.ToString
        If lg2pos.Text = "0" Then
            AxWindowsMediaPlayer3.Left = 0
        Else
            AxWindowsMediaPlayer3.Left = lg2pos.Text
        End If
    End Sub

    ''' <summary>
    ''' Each position text box drives both its slider and a control's coordinate. The text is
    ''' converted implicitly to an integer, so it must be numeric and inside the TrackBar's
    ''' Minimum–Maximum range, or the assignment throws.
    ''' </summary>
    Private Sub scpos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scpos.TextChanged
        TrackBar4.Value = scpos.Text
        Pic.Top = scpos.Text
    End Sub

    Private Sub Button15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Keeps TrackBar6 and the horizontal position of AxWindowsMediaPlayer2 in step with lg1pos.
    ''' </summary>
    Private Sub lg1pos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lg1pos.TextChanged
        TrackBar6.Value = lg1pos.Text
        AxWindowsMediaPlayer2.Left = lg1pos.Text
    End Sub
    ''' <summary>
    ''' Keeps TrackBar8 and the vertical position of compname in step with cnpos.
    ''' </summary>
    Private Sub cnpos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cnpos.TextChanged
        TrackBar8.Value = cnpos.Text
        compname.Top = cnpos.Text
    End Sub

    ''' <summary>
    ''' Also runs when TrackBar10_Scroll writes lg2pos, so the slider is set back to the value it
    ''' already has.
    ''' </summary>
    Private Sub lg2pos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lg2pos.TextChanged
        TrackBar10.Value = lg2pos.Text
        AxWindowsMediaPlayer3.Left = lg2pos.Text

    End Sub

    ''' <summary>
    ''' Saves the current editor values as a new row and then reloads the table, so MaxRows and the
    ''' count labels match the database. Both branches run the same steps. When MaxRows is nonzero
    ''' and inc is -1, the click does nothing.
    ''' </summary>
    Private Sub Button15_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click

        If MaxRows = "0" Then
            ' execute when there is no records or on add
            Dim cmb As OleDbCommandBuilder = New OleDbCommandBuilder(da)

            ' add new row to the dataset
            Dim rowNew As DataRow
            ' Each control's Text is stored as-is in the column named on its line; for example,
            ' txtbn goes to FirstName and bnpos to Surname. Whatever reads the records back must
            ' use the same column-to-control pairing.
            rowNew = ds.Tables("crawl4").NewRow()
            rowNew("FirstName") = txtbn.Text
            rowNew("Surname") = bnpos.Text
            rowNew("Address1") = txtcn.Text
            rowNew("Address2") = cnpos.Text
            rowNew("Address3") = txtsc.Text
            rowNew("Postcode") = scpos.Text
            rowNew("Phone") = txtlg1.Text
            rowNew("Email") = lg1pos.Text
            rowNew("ex1") = txtlg2.Text
            rowNew("ex2") = lg2pos.Text
            rowNew("ex3") = txtcsw.Text
            rowNew("ex4") = txtcsh.Text
            rowNew("ex5") = txtcsa.Text
            rowNew("ex6") = speed.Text
            rowNew("ex7") = bnpos1.Text

            rowNew("ex8") = autopos.Text
            rowNew("ex9") = bit.Text
            rowNew("ex10") = txtmstyle.Text
            rowNew("ex11") = txttrans.Text
            ' add the ds DataSet to the data adapter
            ds.Tables("crawl4").Rows.Add(rowNew)
            ' The OleDbCommandBuilder created above supplies the INSERT command that Update needs
            ' for the added row.
            da.Update(ds, "crawl4")
            MsgBox("New File added Succesfully")

            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl4.mdb"
            ' you can change the values of these variable from a form or
            ' at runtime according to your application needs
            con.ConnectionString = dbProvider & dbSource

            con.Close()
            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl4.mdb"
            ' you can change the values of these variable from a form or
            ' at runtime according to your application needs
            con.ConnectionString = dbProvider & dbSource

            ' Clear before Fill discards the local rows, so the refill does not duplicate rows
            ' that are already in the table. It also makes MaxRows the row count the database now
            ' returns.
            con.Open()

            ds.Tables("crawl4").Clear()
            da.Fill(ds, "crawl4")
            MaxRows = ds.Tables("crawl4").Rows.Count

            Label10.Text = CStr(MaxRows)
            Label9.Text = CStr(MaxRows)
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

        Else

            ' This branch repeats the add-and-reload sequence above for the case where records
            ' already exist.
            If Not inc = -1 Then
                Dim cmb As OleDbCommandBuilder = New OleDbCommandBuilder(da)

                ' add new row to the dataset
                Dim rowNew As DataRow
                rowNew = ds.Tables("crawl4").NewRow()
                rowNew("FirstName") = txtbn.Text
                rowNew("Surname") = bnpos.Text
                rowNew("Address1") = txtcn.Text
                rowNew("Address2") = cnpos.Text
                rowNew("Address3") = txtsc.Text
                rowNew("Postcode") = scpos.Text
                rowNew("Phone") = txtlg1.Text
                rowNew("Email") = lg1pos.Text
                rowNew("ex1") = txtlg2.Text
                rowNew("ex2") = lg2pos.Text
                rowNew("ex3") = txtcsw.Text
                rowNew("ex4") = txtcsh.Text
                rowNew("ex5") = txtcsa.Text
                rowNew("ex6") = speed.Text
                rowNew("ex7") = bnpos1.Text

                rowNew("ex8") = autopos.Text
                rowNew("ex9") = bit.Text
                rowNew("ex10") = txtmstyle.Text
                rowNew("ex11") = txttrans.Text
                ' add the ds DataSet to the data adapter
                ds.Tables("crawl4").Rows.Add(rowNew)
                da.Update(ds, "crawl4")
                MsgBox("New File added Succesfully")

                dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
                dbSource = "data Source= D:\channelHD\Data\crawl4.mdb"
                ' you can change the values of these variable from a form or
                ' at runtime according to your application needs
                con.ConnectionString = dbProvider & dbSource

                con.Close()
                btnCommit2.Enabled = False
                btnAddNew2.Enabled = True
                btnUpdate2.Enabled = True
                btnDelete2.Enabled = True

                dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
                dbSource = "data Source= D:\channelHD\Data\crawl4.mdb"
                ' you can change the values of these variable from a form or
                ' at runtime according to your application needs
                con.ConnectionString = dbProvider & dbSource

                con.Open()

                ds.Tables("crawl4").Clear()
                da.Fill(ds, "crawl4")
                MaxRows = ds.Tables("crawl4").Rows.Count

                Label10.Text = CStr(MaxRows)
                Label9.Text = CStr(MaxRows)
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
        End If
    End Sub

    ''' <summary>
    ''' Switches the form into edit mode for the current record. It locks the navigation and
    ''' playback buttons and makes speed and bit editable until the update is done.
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
    ''' Prepares a blank record. inc moves to the last row first, then every editor field is set to
    ''' its default.
    ''' </summary>
    Private Sub btnAddNew1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew1.Click
        TabControl1.Visible = True
        If Not inc = MaxRows - 1 Then
            inc = MaxRows - 1

            ' update Labels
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
        ' Assigning these texts raises the position handlers above. For example, scpos = 70 sets
        ' TrackBar4 and Pic.Top to 70, and lg2pos = 867 moves AxWindowsMediaPlayer3 to Left 867.
        txtbn.Text = 0
        bnpos.Text = 0
        txtcn.Text = 0
        cnpos.Text = 0
        txtsc.Text = 0
        scpos.Text = 70
        txtlg1.Text = 0
        lg1pos.Text = 0
        txtlg2.Text = 0
        lg2pos.Text = 867
        txtcsw.Text = 1280
        txtcsh.Text = 140
        txtcsa.Text = 0

        speed.Text = 6

        bnpos1.Text = 0
        bit.Text = 10

        banner.Visible = False
        Pic.Visible = False
        AxWindowsMediaPlayer2.Visible = False
        AxWindowsMediaPlayer3.Visible = False


    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click

    End Sub
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Polls until the banner player reports Stopped, then chooses the next step once and
        ' disables itself.
        If banner.playState = WMPPlayState.wmppsStopped Then

            banner.URL = ""
            ' txtmstyle 1 slides the form out and back through Timer10 and Timer11; any other
            ' value goes straight to Timer6 to advance the record.
            If txtmstyle.Text = 1 Then
                Timer10.Enabled = True
            Else
                Timer6.Enabled = True
            End If
            Timer2.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Scrolls Pic left by speed pixels on every tick, with bit setting the tick interval in
    ''' milliseconds. The scroll continues until Pic's right edge has passed the left edge of the
    ''' form. For example, with Left starting at 1280, Width 2000 and speed 6, it takes ceil(3280 /
    ''' 6) = 547 ticks.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        l = bit.Text
        k = speed.Text
        If Pic.Left > 0 - Pic.Width Then
            Timer3.Interval = l
            Pic.Left = Pic.Left - k

            ' Re-arms the one-shot Timer16 on every step, so the players are muted again shortly
            ' after any restart.
            Timer16.Enabled = True
            ' Any player that has stopped is reloaded from its text box and restarted muted, so
            ' its clip loops for as long as the crawl runs.
            If compname.playState = WMPPlayState.wmppsStopped Then
                compname.URL = txtcn.Text

                compname.Ctlcontrols.play()
                compname.settings.mute = True

            End If
            If AxWindowsMediaPlayer2.playState = WMPPlayState.wmppsStopped Then
                AxWindowsMediaPlayer2.URL = txtlg1.Text

                AxWindowsMediaPlayer2.Ctlcontrols.play()
                AxWindowsMediaPlayer2.settings.mute = True

            End If
            If AxWindowsMediaPlayer3.playState = WMPPlayState.wmppsStopped Then
                AxWindowsMediaPlayer3.URL = txtlg2.Text

                AxWindowsMediaPlayer3.Ctlcontrols.play()
                AxWindowsMediaPlayer3.settings.mute = True

            End If
        Else

            ' Puts Pic back at the right edge and clears the player URLs so nothing keeps playing.
            ' It then routes to the next stage the same way Timer2 does.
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
    ''' Clears the media and steps to the next record. Unlike Timer6, it does nothing else on the
    ''' last record, and it stays enabled.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        banner.URL = ""
        Pic.Visible = False
        AxWindowsMediaPlayer2.URL = ""
        AxWindowsMediaPlayer3.URL = ""

        If Not inc = MaxRows - 1 Then
            inc = inc + 1
            Call NavigateRecords()
            ' inc is zero-based, while Label9 shows a one-based record number.
            Label9.Text = inc + 1

            Timer4.Enabled = False
            Timer5.Enabled = True

        End If
    End Sub
    ''' <summary>
    ''' Starts showing the record at inc. It sizes and places the form, then launches the banner
    ''' path, the crawl path, or both, depending on which of them is visible.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        ' End terminates the application immediately when there are no records to play.
        If MaxRows = "0" Then
            MsgBox("Please Settings Crawler")

            End
        End If
        ' Index 0 of ListBox2 and ListBox3 holds the saved left and top coordinates, so the form
        ' returns to its last dragged position.
        ListBox2.SelectedIndex = "0"
        ListBox3.SelectedIndex = "0"
        Label18.Text = ListBox2.Text
        Label19.Text = ListBox3.Text


        n = PictureBox9.Height
        Me.Height = n
        Me.Width = PictureBox9.Width
        Me.Left = Label18.Text
        ' Opacity takes a fraction, so txttrans must convert to a number between 0 and 1.
        Me.Opacity = txttrans.Text
        Me.Top = Label19.Text
        Label6.Text = 0
        Label15.Text = 0

        ' Timer15 saves the current record number and position. Timer2 then waits for the banner
        ' to finish.
        If banner.Visible = True Then
            Timer15.Enabled = True
            banner.Left = 0
            banner.Ctlcontrols.play()

            Timer2.Enabled = True
            Timer5.Enabled = False

        End If
        ' Pic starts just off the right edge. A text of "0" in txtlg1 or txtlg2 means no clip, so
        ' that player is hidden instead of started.
        If Pic.Visible = True Then
            Timer15.Enabled = True
            Pic.Left = Me.Width
            If txtlg1.Text = "0" Then
                AxWindowsMediaPlayer2.Visible = False
            Else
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
            ' If neither banner nor Pic is visible, Timer5 stays enabled and repeats this setup on
            ' every tick.
            Timer5.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Advances to the next record and restarts Timer5. On the last record, it hands control to
    ''' Timer7 to wrap around.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        If Not inc = MaxRows - 1 Then
            inc = inc + 1
            ' update Labels
            Call NavigateRecords()
            Label9.Text = inc + 1

            Timer5.Enabled = True
            Timer6.Enabled = False

        Else
            Timer7.Enabled = True

            Timer6.Enabled = False

        End If

    End Sub
    ''' <summary>
    ''' Wraps playback back to record 0. For example, with MaxRows = 3 and inc = 2, inc becomes 0
    ''' and Label9 shows 1.
    ''' </summary>
    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick


        If MaxRows = "0" Then

            If Not inc = MaxRows - 1 Then
                inc = inc + 1
                ' update Labels
                Call NavigateRecords()
                Label9.Text = inc + 1

                Timer7.Enabled = False
                Timer5.Enabled = True


            End If
        Else
            ' This wraps to record 0, also when the only record is shown again.
            If Not inc = 0 Or MaxRows = 1 Then
                inc = 0
                ' update Labels
                Call NavigateRecords()
                ' With a single record, NavigateRecords reloads the same values, and TextChanged
                ' is raised only when Text actually changes. The handler is therefore called
                ' directly here.
                If MaxRows = 1 Then txtbn_TextChanged_1(txtbn, EventArgs.Empty)
                Label9.Text = inc + 1

                Timer7.Enabled = False
                Timer5.Enabled = True


            End If
        End If


    End Sub
    ''' <summary>
    ''' Stops Timers 2 to 7, which drive the playback cycle, and restores the editing buttons.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Timer2.Enabled = False
        Timer3.Enabled = False
        Timer4.Enabled = False
        Timer5.Enabled = False
        Timer6.Enabled = False
        Timer7.Enabled = False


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
        Piccn.Visible = True
        Picbn.Visible = True
        btnUpdate.Enabled = True


    End Sub

    Private Sub Button20_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Label21.Text = inc
    End Sub

    ''' <summary>
    ''' Writes datapos1 to the position file and then ends the application. The loop selects index
    ''' i+1 until that index equals Items.Count. Selecting that out-of-range index throws, and the
    ''' Catch closes the writer, which flushes the text to disk. With one item, index 0 is written,
    ''' and selecting index 1 then throws.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ListBox1.Items.Clear()

        ListBox1.Items.Add(datapos1.Text)

        Dim i As Integer = -1

        Dim outputFile As New System.IO.StreamWriter("D:\channelHD\data\datapos4.txt")
        Dim intSelectedIndex As Integer = ListBox1.SelectedIndex

        Try
            Do Until i = ListBox1.Items.Count
                ListBox1.SelectedIndex = i + 1
                outputFile.WriteLine(ListBox1.SelectedItem)
                i = i + 1
            Loop
        Catch ex As Exception
            outputFile.Close()
            ListBox1.SelectedIndex = intSelectedIndex
        End Try
        End

    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Stores the check box state as its numeric CheckState value, for example 1 for checked,
        ' and Button15 saves it as ex8.
        autopos.Text = CheckBox1.CheckState
    End Sub

    Private Sub autopos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autopos.TextChanged

    End Sub

    Private Sub speed_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click

    End Sub

    ''' <summary>
    ''' Copies the shown record number into datapos whenever Label9 receives UI cue changes.
    ''' </summary>
    Private Sub Label9_ChangeUICues(ByVal sender As Object, ByVal e As System.Windows.Forms.UICuesEventArgs) Handles Label9.ChangeUICues
        datapos.Text = Label9.Text
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click

    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click

    End Sub


    ''' <summary>
    ''' Resumes playback at a saved record number. An empty ListBox1 selection falls back to record
    ''' "1".
    ''' </summary>
    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick


        If ListBox1.Text = "" Then
            ListBox1.Items.Add("1")
            ListBox1.SelectedIndex = "0"
        Else
            ListBox1.Items.Add(datapos1.Text)
            ListBox1.SelectedIndex = "0"

        End If
        ' Converts the one-based saved number to the zero-based inc; for example, "4" selects the
        ' fourth row, inc = 3.
        inc = ListBox1.Text - 1

        NavigateRecords()
        Label9.Text = inc + 1
        Timer5.Enabled = True
        btnAddNew1.Enabled = False

        btnedit.Enabled = False
        btnDelete.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False
        Button10.Enabled = False

        Button16.Enabled = False

        ' Button17 stays enabled so the operator can save the position and exit while playback
        ' runs.
        Button17.Enabled = True
        btnUpdate.Enabled = False
        Timer8.Enabled = False

    End Sub

    Private Sub bit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bit.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Records where inside the form the mouse was pressed, so the drag can keep that point under
    ''' the cursor.
    ''' </summary>
    Private Sub crawl1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        Try
            izquierda = e.X
            alto = e.Y
        Catch ex As Exception

        End Try

    End Sub

    Private Sub crawl1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Adds the cursor's movement since the press to the form's location. For example, a
            ' press at (30,10) followed by a move to (45,12) shifts the form by (15,2).
            Me.Location = New Point(Me.Left + e.X - izquierda, Me.Top + e.Y - alto)
        End If
    End Sub

    ''' <summary>
    ''' On release, records the form's location in Label18 and Label19 and writes the left
    ''' coordinate to its file. Timer9 writes the top coordinate on a later tick.
    ''' </summary>
    Private Sub crawl1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.Cursor = Cursors.SizeAll
            Label18.Text = Me.Location.X.ToString
            Label19.Text = Me.Location.Y.ToString
        End If

        Dim rect As Rectangle
        ' The flag no ensures Cursor.Clip is reset only once for each time the flag has been set.
        If no Then
            Cursor.Clip = rect
            no = False
        End If
        Me.Cursor = Cursors.Default

        ListBox2.Items.Clear()
        ListBox3.Items.Clear()

        ListBox2.Items.Add(Label18.Text)
        ListBox3.Items.Add(Label19.Text)


        Dim i As Integer = -1

        Dim outputFileL1 As New System.IO.StreamWriter("D:\channelHD\emercrawlpos\crawlposL1.txt")
        Dim intSelectedIndex As Integer = ListBox2.SelectedIndex

        Try
            ' Uses the same exception-ended loop as Button17: the out-of-range selection throws,
            ' and the Catch closes the writer, which flushes the file.
            Do Until i = ListBox2.Items.Count
                ListBox2.SelectedIndex = i + 1
                outputFileL1.WriteLine(ListBox2.SelectedItem)
                i = i + 1

            Loop

        Catch ex As Exception
            outputFileL1.Close()

            ListBox2.SelectedIndex = intSelectedIndex

        End Try
        ListBox2.SelectedIndex = "0"
        Timer9.Enabled = True
    End Sub

    ''' <summary>
    ''' Writes the top coordinate to its own file with the same exception-ended loop, then disables
    ''' itself so it runs once per release.
    ''' </summary>
    Private Sub Timer9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer9.Tick
        Dim rect As Rectangle
        If no Then
            Cursor.Clip = rect
            no = False
        End If
        Me.Cursor = Cursors.Default

        ListBox3.Items.Clear()

        ListBox3.Items.Add(Label19.Text)


        Dim i As Integer = -1

        Dim outputFileT1 As New System.IO.StreamWriter("D:\channelHD\emercrawlpos\crawlposT1.txt")
        Dim intSelectedIndex As Integer = ListBox3.SelectedIndex

        Try
            Do Until i = ListBox3.Items.Count
                ListBox3.SelectedIndex = i + 1
                outputFileT1.WriteLine(ListBox3.SelectedItem)
                i = i + 1
            Loop

        Catch ex As Exception
            outputFileT1.Close()

            ListBox3.SelectedIndex = intSelectedIndex

        End Try
        ListBox3.SelectedIndex = "0"
        Timer9.Enabled = False
    End Sub
    ''' <summary>
    ''' Slides the form off to the left by 100 pixels per tick. For example, Left 0 with Width 1280
    ''' takes 13 steps to reach -1300, and the next tick snaps it to -1280 and hands over to
    ''' Timer11.
    ''' </summary>
    Private Sub Timer10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer10.Tick
        If Left > 0 - Me.Width Then
            Timer10.Interval = 1
            Left -= 100

        Else
            Left = 0 - Me.Width
            Timer11.Enabled = True
            Timer10.Enabled = False
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub txttrans_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttrans.TextChanged

    End Sub

    ''' <summary>
    ''' Hides the media and slides the form back 50 pixels per tick until Left is no longer
    ''' negative. It then restores the saved left from Label18 and advances through Timer6.
    ''' </summary>
    Private Sub Timer11_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer11.Tick
        banner.Visible = False
        compname.Visible = False
        AxWindowsMediaPlayer2.Visible = False
        AxWindowsMediaPlayer3.Visible = False

        If Left < 0 Then
            Timer11.Interval = 1

            Left += 50

        Else
            Left = Label18.Text

            Timer6.Enabled = True
            Timer11.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Start-up gate: with no records, the form is moved to Top 700. Otherwise playback starts at
    ''' the current inc through Timer5.
    ''' </summary>
    Private Sub Timer12_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer12.Tick
        If MaxRows = 0 Then

            Top = 700
            Timer12.Enabled = False
        Else

            Timer5.Enabled = True
            Timer12.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same gate as Timer12, but it starts Timer8 so playback resumes from the saved record number.
    ''' </summary>
    Private Sub Timer13_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer13.Tick
        If MaxRows = 0 Then

            Top = 700
            Timer13.Enabled = False
        Else

            Timer8.Enabled = True
            Timer13.Enabled = False
        End If
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Saves the current one-based record number through the same exception-ended ListBox1 loop. It
    ''' then reloads ListBox2 and ListBox3 with the current position so Timer5 places the next
    ''' record there.
    ''' </summary>
    Private Sub Timer15_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer15.Tick
        ListBox1.Items.Clear()
        ListBox1.Items.Add(Label9.Text)
        ListBox1.SelectedIndex = 0

        Dim i As Integer = -1

        Dim outputFile As New System.IO.StreamWriter("D:\channelHD\data\datapos4.txt")
        Dim intSelectedIndex As Integer = ListBox1.SelectedIndex

        Try
            Do Until i = ListBox1.Items.Count
                ListBox1.SelectedIndex = i + 1
                outputFile.WriteLine(ListBox1.SelectedItem)
                i = i + 1
            Loop
        Catch ex As Exception
            outputFile.Close()
            ListBox1.SelectedIndex = intSelectedIndex
        End Try
        ListBox2.Items.Clear()
        ListBox3.Items.Clear()
        ListBox2.Items.Add(Label18.Text)
        ListBox3.Items.Add(Label19.Text)
        Timer15.Enabled = False
    End Sub

    ''' <summary>
    ''' One-shot: mutes all four players, then disables itself until Timer3 enables it again.
    ''' </summary>
    Private Sub Timer16_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer16.Tick

        banner.settings.mute = True
        compname.settings.mute = True
        AxWindowsMediaPlayer2.settings.mute = True
        AxWindowsMediaPlayer3.settings.mute = True
        Timer16.Enabled = False
    End Sub

End Class
