' Runs a playback loop over the rows of the crawl3 table. Each record is loaded with
' NavigateRecords and shown either as a banner clip or as a picture scrolled across the screen,
' then the next record follows, wrapping to the first after the last. Button20 starts at the
' position held in ListBox1 through Timer8, Timer5 starts the display, Timer2 or Timer3 wait for
' it to end, Timer10 and Timer11 can slide the whole form out and back, and Timer6 and Timer7 pick
' the next row. The shared fields inc (zero-based current row) and MaxRows (row count) steer each
' step, and Label9 carries the one-based position. The other handlers save the editor fields as a
' new row, set up add and edit modes, keep two checkboxes in step with their text fields, and
' write the queue to a text file before switching forms.
Imports System.Data.OleDb
Partial Public Class Crawlsettings3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the editor fields as a new row in crawl3. A row is only added when the table is empty
    ''' or a record is current (inc not -1); with rows present and inc at -1 the click does nothing.
    ''' The two branches have identical bodies, and Button21_Click repeats both, so a change to the
    ''' field mapping must be made in all four places.
    ''' </summary>
    Private Sub Button15_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        If MaxRows = "0" Then
            ' Building the command builder on the adapter lets da.Update generate the INSERT for
            ' the added row from the adapter's select command.
            Dim cb As New OleDbCommandBuilder(da)
            ' Each column takes a control's text as it stands. The column names do not match the
            ' controls, so this mapping is the only record of which field goes where.
            Dim dr As DataRow = ds.Tables("crawl3").NewRow()
            dr.Item("FirstName") = txtbn.Text
            dr.Item("Surname") = bnpos.Text
            dr.Item("Address1") = txtcn.Text
            dr.Item("Address2") = cnpos.Text
            dr.Item("Address3") = txtsc.Text
            dr.Item("Postcode") = scpos.Text

            dr.Item("Phone") = txtlg1.Text
            dr.Item("Email") = lg1pos.Text
            dr.Item("ex1") = txtlg2.Text
            dr.Item("ex2") = lg2pos.Text
            dr.Item("ex3") = txtcsw.Text
            dr.Item("ex4") = txtcsh.Text
            dr.Item("ex5") = txtcsa.Text
            dr.Item("ex6") = speed.Text
            dr.Item("ex7") = bnpos1.Text
            dr.Item("ex8") = autopos.Text
            dr.Item("ex9") = bit.Text
            dr.Item("ex10") = txtmstyle.Text
            dr.Item("ex11") = txttrans.Text
            ds.Tables("crawl3").Rows.Add(dr)
            ' Update writes only the rows whose state is Added, which here is the one new row.
            da.Update(ds, "crawl3")
            MsgBox("New File added Succesfully")
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()

            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()
            ' Clearing before Fill re-reads the stored table, so MaxRows and inc describe what is
            ' actually saved rather than the in-memory rows.
            ds.Tables("crawl3").Clear()
            da.Fill(ds, "crawl3")
            MaxRows = ds.Tables("crawl3").Rows.Count
            ' Puts the current record on the newly added last row. For example, 4 rows stored
            ' gives inc 3, and both labels show 4.
            inc = MaxRows - 1
            Label10.Text = MaxRows
            Label9.Text = MaxRows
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
        ElseIf inc <> -1 Then
            ' Same steps as the empty-table branch; it is reached when rows exist and a record is
            ' current.
            Dim cb As New OleDbCommandBuilder(da)
            Dim dr As DataRow = ds.Tables("crawl3").NewRow()
            dr.Item("FirstName") = txtbn.Text
            dr.Item("Surname") = bnpos.Text
            dr.Item("Address1") = txtcn.Text
            dr.Item("Address2") = cnpos.Text
            dr.Item("Address3") = txtsc.Text
            dr.Item("Postcode") = scpos.Text
            dr.Item("Phone") = txtlg1.Text
            dr.Item("Email") = lg1pos.Text
            dr.Item("ex1") = txtlg2.Text
            dr.Item("ex2") = lg2pos.Text
            dr.Item("ex3") = txtcsw.Text
            dr.Item("ex4") = txtcsh.Text
            dr.Item("ex5") = txtcsa.Text
            dr.Item("ex6") = speed.Text
            dr.Item("ex7") = bnpos1.Text
            dr.Item("ex8") = autopos.Text
            dr.Item("ex9") = bit.Text
            dr.Item("ex10") = txtmstyle.Text
            dr.Item("ex11") = txttrans.Text
            ds.Tables("crawl3").Rows.Add(dr)
            da.Update(ds, "crawl3")
            MsgBox("New File added Succesfully")
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()

            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()
            ds.Tables("crawl3").Clear()
            da.Fill(ds, "crawl3")
            MaxRows = ds.Tables("crawl3").Rows.Count
            inc = MaxRows - 1
            Label10.Text = MaxRows
            Label9.Text = MaxRows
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
    ''' Switches to edit mode. It shows the editor and enables the speed and interval boxes, and it
    ''' locks out add, delete, navigation and playback until btnUpdate is used.
    ''' </summary>
    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        TabControl1.Visible = True
        GroupBox2.Enabled = True
        btnAddNew1.Enabled = False
        btnedit.Visible = False
        btnDelete.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False
        Button10.Enabled = False
        Button15.Enabled = False
        Button16.Enabled = False
        Button17.Enabled = False
        Button18.Enabled = False
        Button19.Enabled = False
        speed.Enabled = True
        bit.Enabled = True
        btnUpdate.Visible = True
    End Sub
    Private Sub btnAddNew1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew1.Click
        TabControl1.Visible = True
        ' Moves to the last record first, so the position is at the end of the table before the
        ' fields are overwritten with defaults.
        If inc <> MaxRows - 1 Then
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
        ' Default values for a new entry. speed (6) and bit (10) later become Timer3's pixel step
        ' and tick interval.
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
        txttrans.Text = 1
        txtmstyle.Text = 0
        banner.Visible = False
        Pic.Visible = False
    End Sub
    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
    End Sub
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Polls the banner player. The first tick that finds it stopped ends the clip and hands over
    ''' to the next stage, which is the slide-out pair when txtmstyle is 1 and Timer6 otherwise. The
    ''' timer then turns itself off so the handover happens once.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If banner.playState = WMPLib.WMPPlayState.wmppsStopped Then
            banner.URL = ""
            If txtmstyle.Text = 1 Then
                banner.Visible = False
                Pic.Visible = False
                Timer10.Enabled = True
            Else
                Timer6.Enabled = True
            End If
            Timer2.Enabled = False
        End If
    End Sub
    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' l and k are reread every tick, so edits to bit and speed take effect while the picture
        ' is moving.
        l = bit.Text
        k = speed.Text
        ' Scrolls Pic left by speed pixels each tick until its right edge passes the form's left
        ' edge. For example, with Left 1280, Width 400 and speed 6, it takes 280 ticks for Left to
        ' reach -400.
        If Pic.Left > 0 - Pic.Width Then
            Timer3.Interval = l
            Pic.Left = Pic.Left - k
        Else
            ' Resets Pic to its start position for the next record before handing over, in the
            ' same way as Timer2.
            Pic.Left = 1280
            If txtmstyle.Text = 1 Then
                Timer10.Enabled = True
            Else
                Timer6.Enabled = True
            End If
            Timer3.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Advances one record and restarts display through Timer5. It does nothing on the last row
    ''' (inc = MaxRows - 1) and then stays enabled.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        banner.URL = ""
        Pic.Visible = False
        If inc <> MaxRows - 1 Then
            inc += 1
            NavigateRecords()
            Label9.Text = inc + 1
            Timer4.Enabled = False
            Timer5.Enabled = True
        End If

    End Sub
    Private Sub Timer5_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        ' ListBox1 holds the current position as a single queued entry: the selected item is
        ' replaced by Label9's number and reselected at index 0.
        ListBox1.Items.Remove(ListBox1.SelectedItem)
        datapos1.Text = Label9.Text
        ' An empty record number queues "1", the first record; otherwise the position copied from
        ' Label9 is queued.
        If datapos1.Text = "" Then
            ListBox1.Items.Add("1")
            ListBox1.SelectedIndex = "0"
        Else
            ListBox1.Items.Add(datapos1.Text)
            ListBox1.SelectedIndex = "0"
        End If
        Label6.Text = 0
        Label15.Text = 0

        ' Chooses the display by visibility. A banner plays and Timer2 waits for it to stop, while
        ' a picture starts at Left 1280 and Timer3 scrolls it. If both are visible, both run; if
        ' neither is visible, Timer5 stays enabled and repeats this on its next tick.
        If banner.Visible = True Then
            banner.Ctlcontrols.play()
            Timer2.Enabled = True
            Timer5.Enabled = False
        End If

        If Pic.Visible = True Then
            Pic.Left = 1280
            Timer3.Enabled = True
            Timer5.Enabled = False
        End If

    End Sub
    Private Sub Timer6_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        ' Moves to the next row and redisplays it. On the last row it passes control to Timer7,
        ' which wraps back to the start.
        If inc <> MaxRows - 1 Then
            inc += 1
            NavigateRecords()
            Label9.Text = inc + 1
            Timer5.Enabled = True
            Timer6.Enabled = False
        Else
            Timer7.Enabled = True
            Timer6.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' With rows present, this jumps back to the first record; it moves when inc is not
    ''' already 0 or when the table holds a single row.
    ''' </summary>
    Private Sub Timer7_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        ' When the table is empty, MaxRows - 1 is -1, so this branch only advances while inc is
        ' not -1.
        If MaxRows = "0" Then
            If inc <> MaxRows - 1 Then
                inc += 1
                NavigateRecords()
                Label9.Text = inc + 1
                Timer7.Enabled = False
                Timer5.Enabled = True
            End If
        Else
            If inc <> 0 OrElse MaxRows = 1 Then
                inc = 0
                NavigateRecords()
                ' With one row, NavigateRecords loads the same record again. Setting an unchanged
                ' text raises no TextChanged event, so txtbn's handler is called directly to make
                ' it run on every pass.
                If MaxRows = 1 Then txtbn_TextChanged_1(txtbn, EventArgs.Empty)
                Label9.Text = inc + 1
                Timer7.Enabled = False
                Timer5.Enabled = True
            End If
        End If

    End Sub
    ''' <summary>
    ''' Stops Timers 2 to 7, 10 and 11 and gives the editing and navigation buttons back.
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
        ' A stop during Timer10 or Timer11 can leave the form partly off the left edge, so it is
        ' pulled back to 0.
        If Me.Left < 0 Then Me.Left = 0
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
        ' Timer8 does the setup for playback on its first tick and then disables itself.
        Timer8.Enabled = True
        crawl1.Enabled = True
    End Sub
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' l starts at -1 so the first pass selects index 0.
        Dim l As Integer = -1
        Dim file As New System.IO.StreamWriter("D:\channelHD\data\datapos3.txt")
        Dim D As Integer
        D = ListBox1.SelectedIndex
        Try
            ' l never equals Count before selecting index Count, which throws. That exception ends
            ' the loop even for an empty list, and the Catch is where the writer is closed and the
            ' earlier selection restored. Each queued position is written as one line.
            Do Until l = ListBox1.Items.Count
                ListBox1.SelectedIndex = l + 1
                file.WriteLine(ListBox1.SelectedItem)
                l = l + 1
            Loop
        Catch ex As Exception
            file.Close()
            ListBox1.SelectedIndex = D
        End Try
        ' The other form is shown before this one closes. A close here while playback timers run
        ' also ends their ticks with the form.
        frmmain3.Show()
        Me.Close()
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' CheckState converts to its number, so Checked writes 1 and Unchecked writes 0.
        ' autopos_TextChanged then sets the same state back, which raises no further change, so
        ' the two handlers do not loop.
        autopos.Text = CheckBox1.CheckState
    End Sub
    Private Sub autopos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autopos.TextChanged
        ' Only the value 1 counts as checked. An Indeterminate state written as 2 unchecks the
        ' box, which then writes 0 into autopos.
        If autopos.Text = 1 Then
            CheckBox1.CheckState = CheckState.Checked
        Else
            CheckBox1.CheckState = CheckState.Unchecked
        End If
    End Sub
    Private Sub speed_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
    End Sub
    Private Sub Label9_ChangeUICues(ByVal sender As Object, ByVal e As System.Windows.Forms.UICuesEventArgs) Handles Label9.ChangeUICues
        ' Mirrors the one-based position into datapos, but only when Label9 raises ChangeUICues,
        ' not on each text change.
        datapos.Text = Label9.Text
    End Sub
    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
    End Sub
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub Timer8_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        ' ListBox1's text is the one-based position queued by Timer5, so "3" gives inc 2, the
        ' third row. A non-numeric entry makes this conversion throw.
        inc = ListBox1.Text - 1
        NavigateRecords()
        Label9.Text = inc + 1
        ' Editing and navigation stay disabled until Button18 stops playback and enables them
        ' again.
        Timer5.Enabled = True
        btnAddNew1.Enabled = False
        btnedit.Enabled = False
        btnDelete.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False
        Button10.Enabled = False
        Button16.Enabled = False
        Button17.Enabled = False
        btnUpdate.Enabled = False
        Timer8.Enabled = False
    End Sub
    Private Sub bit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bit.SelectedIndexChanged
    End Sub
    Private Sub txtmstyle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmstyle.TextChanged
        ' Keeps CheckBox2 in step with txtmstyle the same way autopos and CheckBox1 are paired,
        ' with 1 meaning checked.
        If txtmstyle.Text = 1 Then
            CheckBox2.CheckState = CheckState.Checked
        Else
            CheckBox2.CheckState = CheckState.Unchecked
        End If
    End Sub
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' Writes 1 or 0 back. That matches the box's new state, so the two handlers stop after one
        ' round.
        txtmstyle.Text = CheckBox2.CheckState
    End Sub
    ''' <summary>
    ''' Saves the editor fields as a new row, with the same conditions and steps as
    ''' Button15_Click_2.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click

        If MaxRows = "0" Then
            Dim cb As New OleDbCommandBuilder(da)
            Dim dr As DataRow = ds.Tables("crawl3").NewRow()
            dr.Item("FirstName") = txtbn.Text
            dr.Item("Surname") = bnpos.Text
            dr.Item("Address1") = txtcn.Text
            dr.Item("Address2") = cnpos.Text
            dr.Item("Address3") = txtsc.Text
            dr.Item("Postcode") = scpos.Text

            dr.Item("Phone") = txtlg1.Text
            dr.Item("Email") = lg1pos.Text
            dr.Item("ex1") = txtlg2.Text
            dr.Item("ex2") = lg2pos.Text
            dr.Item("ex3") = txtcsw.Text
            dr.Item("ex4") = txtcsh.Text
            dr.Item("ex5") = txtcsa.Text
            dr.Item("ex6") = speed.Text
            dr.Item("ex7") = bnpos1.Text
            dr.Item("ex8") = autopos.Text
            dr.Item("ex9") = bit.Text
            dr.Item("ex10") = txtmstyle.Text
            dr.Item("ex11") = txttrans.Text
            ds.Tables("crawl3").Rows.Add(dr)
            da.Update(ds, "crawl3")
            MsgBox("New File added Succesfully")
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()

            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()
            ds.Tables("crawl3").Clear()
            da.Fill(ds, "crawl3")
            MaxRows = ds.Tables("crawl3").Rows.Count
            ' As in Button15_Click_2, the current record becomes the last row after the reload.
            ' For example, 5 rows gives inc 4.
            inc = MaxRows - 1
            Label10.Text = MaxRows
            Label9.Text = MaxRows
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
        ElseIf inc <> -1 Then
            Dim cb As New OleDbCommandBuilder(da)
            Dim dr As DataRow = ds.Tables("crawl3").NewRow()
            dr.Item("FirstName") = txtbn.Text
            dr.Item("Surname") = bnpos.Text
            dr.Item("Address1") = txtcn.Text
            dr.Item("Address2") = cnpos.Text
            dr.Item("Address3") = txtsc.Text
            dr.Item("Postcode") = scpos.Text
            dr.Item("Phone") = txtlg1.Text
            dr.Item("Email") = lg1pos.Text
            dr.Item("ex1") = txtlg2.Text
            dr.Item("ex2") = lg2pos.Text
            dr.Item("ex3") = txtcsw.Text
            dr.Item("ex4") = txtcsh.Text
            dr.Item("ex5") = txtcsa.Text
            dr.Item("ex6") = speed.Text
            dr.Item("ex7") = bnpos1.Text
            dr.Item("ex8") = autopos.Text
            dr.Item("ex9") = bit.Text
            dr.Item("ex10") = txtmstyle.Text
            dr.Item("ex11") = txttrans.Text
            ds.Tables("crawl3").Rows.Add(dr)
            da.Update(ds, "crawl3")
            MsgBox("New File added Succesfully")
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()

            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()
            ds.Tables("crawl3").Clear()
            da.Fill(ds, "crawl3")
            MaxRows = ds.Tables("crawl3").Rows.Count
            inc = MaxRows - 1
            Label10.Text = MaxRows
            Label9.Text = MaxRows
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
    Private Sub Timer10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer10.Tick
        ' Slides the whole form left by 100 pixels per tick until it is fully off the left edge,
        ' then snaps to exactly -Width. For a 1280-wide form this takes 13 moves, reaching -1300,
        ' before the snap to -1280.
        If Me.Left > 0 - Me.Width Then
            Timer10.Interval = 1
            Me.Left = Me.Left - 100
        Else
            Me.Left = 0 - Me.Width
            Timer11.Enabled = True
            Timer10.Enabled = False
        End If

    End Sub
    Private Sub Timer11_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer11.Tick
        ' Slides the form back right by 50 pixels per tick. Starting from -1280 it takes 26 moves,
        ' and the last move passes 0 to reach 20. The next tick clamps it to 0 and resumes the
        ' record loop through Timer6.
        If Me.Left < 0 Then
            Timer11.Interval = 1
            Me.Left = Me.Left + 50
        Else
            Me.Left = 0
            Timer6.Enabled = True
            Timer11.Enabled = False
        End If

    End Sub
    Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.Click
    End Sub
End Class
