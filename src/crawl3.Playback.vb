' Runs the crawl's record editing and its timed playback. Records live in an OleDb table, read
' through the shared adapter da and dataset ds, with inc as the zero-based current record and
' MaxRows as the row count. Playback is a chain of timers that each switch themselves off and
' start the next: Timer5 plays the current record either on the banner player, watched by Timer2,
' or as the picture Pic, scrolled by Timer3. Each clip then passes to Timer6, either directly or
' through the slide-out and slide-in pair Timer10 and Timer11. Timer6 steps inc forward; after the
' last record, Timer14, Timer15 and Timer7 hand the screen to other forms and then restart at
' record 0. The mouse and button handlers drag the form and write its position and the current
' record number to text files.
Imports System.Data.OleDb
Imports System.IO
Partial Public Class crawl3
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Commits the values in the edit fields as a new row. It runs when the table is empty or a
    ''' record is current (inc is not -1); if rows exist and inc is -1, nothing happens. Both
    ''' branches do the same steps: insert, reload the table, recount MaxRows and reset the buttons.
    ''' </summary>
    Private Sub Button15_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        If MaxRows = "0" Then
            ' Attaching a command builder to da is what lets da.Update generate the INSERT for the
            ' new row, even though cb is never read afterwards.
            Dim cb As New OleDbCommandBuilder(da)
            Dim drow As DataRow
            drow = ds.Tables("crawl3").NewRow
            drow.Item("FirstName") = txtbn.Text
            drow.Item("Surname") = bnpos.Text
            drow.Item("Address1") = txtcn.Text
            drow.Item("Address2") = cnpos.Text
            drow.Item("Address3") = txtsc.Text
            drow.Item("Postcode") = scpos.Text
            drow.Item("Phone") = txtlg1.Text
            drow.Item("Email") = lg1pos.Text
            drow.Item("ex1") = txtlg2.Text
            drow.Item("ex2") = lg2pos.Text
            drow.Item("ex3") = txtcsw.Text
            drow.Item("ex4") = txtcsh.Text
            drow.Item("ex5") = txtcsa.Text
            drow.Item("ex6") = speed.Text
            drow.Item("ex7") = bnpos1.Text
            drow.Item("ex8") = autopos.Text
            drow.Item("ex9") = bit.Text
            drow.Item("ex10") = txtmstyle.Text
            drow.Item("ex11") = txttrans.Text
            ds.Tables("crawl3").Rows.Add(drow)
            ' Update sends only rows whose state is Added, so this writes just the new row back to
            ' the database.
            da.Update(ds, "crawl3")
            MsgBox("New File added Succesfully")
            With con
                dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
                dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
                con.ConnectionString = dbProvider & dbSource
                con.Close()
            End With
            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            With con
                dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
                dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
                con.ConnectionString = dbProvider & dbSource
                con.Open()
            End With
            ' Clearing before Fill leaves the table holding exactly what the database returns, so
            ' MaxRows counts the stored rows, including the one just added.
            ds.Tables("crawl3").Clear()
            da.Fill(ds, "crawl3")
            ' MaxRows becomes the row count; Label10 and Label9 both show it, so the counter now
            ' points at the new last record.
            MaxRows = ds.Tables("crawl3").Rows.Count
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
            Exit Sub
        End If
        If Not (inc = -1) Then
            Dim cb As New OleDbCommandBuilder(da)
            Dim drow As DataRow
            drow = ds.Tables("crawl3").NewRow
            drow.Item("FirstName") = txtbn.Text
            drow.Item("Surname") = bnpos.Text
            drow.Item("Address1") = txtcn.Text
            drow.Item("Address2") = cnpos.Text
            drow.Item("Address3") = txtsc.Text
            drow.Item("Postcode") = scpos.Text
            drow.Item("Phone") = txtlg1.Text
            drow.Item("Email") = lg1pos.Text
            drow.Item("ex1") = txtlg2.Text
            drow.Item("ex2") = lg2pos.Text
            drow.Item("ex3") = txtcsw.Text
            drow.Item("ex4") = txtcsh.Text
            drow.Item("ex5") = txtcsa.Text
            drow.Item("ex6") = speed.Text
            drow.Item("ex7") = bnpos1.Text
            drow.Item("ex8") = autopos.Text
            drow.Item("ex9") = bit.Text
            drow.Item("ex10") = txtmstyle.Text
            drow.Item("ex11") = txttrans.Text
            ds.Tables("crawl3").Rows.Add(drow)
            da.Update(ds, "crawl3")
            MsgBox("New File added Succesfully")
            With con
                dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
                dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
                con.ConnectionString = dbProvider & dbSource
                con.Close()
            End With
            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            With con
                dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
                dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
                con.ConnectionString = dbProvider & dbSource
                con.Open()
            End With
            ds.Tables("crawl3").Clear()
            da.Fill(ds, "crawl3")
            MaxRows = ds.Tables("crawl3").Rows.Count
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
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Unlocks editing of the current record. It shows the tab page and btnUpdate, turns off the
    ''' navigation and delete buttons, and enables the speed and bit fields that Timer3 reads.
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
    ''' Starts a new record. It first moves to the last record, if not already there, so that
    ''' Button15 appends after it. It then locks the other buttons and fills the fields with
    ''' starting values.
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
        ' txtmstyle, txttrans and autopos are not reset here, so a new record keeps whatever those
        ' fields currently show.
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
    End Sub
    
    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click

    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
       
    End Sub

    ''' <summary>
    ''' Polls the banner player. Once it reports Stopped, the URL is cleared and the next step is
    ''' chosen: a txtmstyle of 1 slides the form out with Timer10; any other value goes straight to
    ''' Timer6. The comparison converts txtmstyle's text to a number.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If banner.playState = WMPLib.WMPPlayState.wmppsStopped Then
            banner.URL = ""
            If txtmstyle.Text = 1 Then
                Timer10.Enabled = True
            Else
                Timer6.Enabled = True
            End If
            Timer2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Scrolls Pic left by speed pixels every bit milliseconds; with the defaults of 6 and 10, that
    ''' is 6 px per 10 ms.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        l = CInt(bit.Text)
        k = CInt(speed.Text)
        ' Keeps moving while any part of Pic is still right of the form's left edge. With a Pic
        ' width of 500, it stops once Left is -500 or less.
        If Pic.Left > -Pic.Width Then
            Timer3.Interval = l
            Pic.Left = Pic.Left - k
        Else
            ' Parks Pic at the right for the next run, then continues the same way Timer2 does.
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
    ''' Clears the current media and moves to the next record, then starts Timer5. On the last
    ''' record it returns early, stays enabled and repeats that check on each tick.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        banner.URL = ""
        Pic.Visible = False
        If inc = MaxRows - 1 Then Exit Sub
        inc = inc + 1
        NavigateRecords()
        Label9.Text = inc + 1
        Timer4.Enabled = False
        Timer5.Enabled = True
    End Sub

    ''' <summary>
    ''' Plays the record that inc points at. With no rows, the program ends after the message.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        If MaxRows = "0" Then
            MsgBox("Please Settings Crawler")
            End
        End If
        ' Restores the saved X and Y position texts, sizes the form to PictureBox9 and applies the
        ' opacity from txttrans.
        Label18.Text = ListBox2.Text
        Label19.Text = ListBox3.Text
        n = PictureBox9.Height
        Me.Height = n
        Me.Width = PictureBox9.Width
        Opacity = txttrans.Text
        ' Replaces ListBox1's entry with the 1-based position shown in Label9, using "1" when the
        ' list has no current text. Button17 writes this list out, and Timer8 reads it back as the
        ' starting record.
        ListBox1.Items.Remove(ListBox1.SelectedItem)
        datapos1.Text = Label9.Text
        If ListBox1.Text = "" Then
            ListBox1.Items.Add("1")
            ListBox1.SelectedIndex = "0"
        Else
            ListBox1.Items.Add(datapos1.Text)
            ListBox1.SelectedIndex = "0"
        End If
        Label6.Text = 0
        Label15.Text = 0
        ' Either the banner or Pic, or both, may start. Timer5 turns itself off only when at least
        ' one is visible; otherwise it keeps ticking and re-runs these steps.
        If banner.Visible = True Then
            banner.Left = 0
            banner.Ctlcontrols.play()
            Timer2.Enabled = True
            Timer5.Enabled = False
        End If
        If Pic.Visible = True Then
            ' Pic starts just past the form's right edge, so Timer3 scrolls it fully across.
            Pic.Left = Me.Width
            Timer3.Enabled = True
            Timer5.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Advances to the next record and plays it through Timer5. After the last record, control goes
    ''' to Timer14 instead.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        If Not (inc = MaxRows - 1) Then
            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1
            Timer5.Enabled = True
            Timer6.Enabled = False        
        Else
            Timer14.Enabled = True
            Timer6.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Restarts playback. When MaxRows is 0, inc = MaxRows - 1 compares against -1, so the step
    ''' runs only if inc is not -1.
    ''' </summary>
    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        If MaxRows = "0" Then
            If Not (inc = MaxRows - 1) Then
                inc = inc + 1
                NavigateRecords()
                Label9.Text = inc + 1
                Timer7.Enabled = False
                Timer5.Enabled = True
            End If
        Else
            ' Restarts the cycle at record 0; if inc is already 0, record 0 is reloaded.
            If Not (inc = 0) Then
                inc = 0
                NavigateRecords()
                Label9.Text = inc + 1
                Timer7.Enabled = False
                Timer5.Enabled = True
            Else
                ' When the record is reloaded with the same values, txtbn's text may not change,
                ' so TextChanged would not fire; calling the handler directly makes it run anyway.
                NavigateRecords()
                txtbn_TextChanged_1(txtbn, EventArgs.Empty)
                Label9.Text = inc + 1
                Timer7.Enabled = False
                Timer5.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stops only Timer2 to Timer7 and re-enables the editing controls. Timer10, Timer11, Timer14,
    ''' Timer15 and Timer17 keep whatever state they had.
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
    ''' Writes each ListBox1 item to the position file, one per line, and then ends the program.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim savedPos As Integer = -1
        Dim currentPos As Integer
        Dim sw As New StreamWriter("D:\channelHD\data\datapos3.txt")
        currentPos = ListBox1.SelectedIndex
        Try
            ' The loop ends on the exception thrown when SelectedIndex is set to one past the last
            ' item. With one item, index 0 is written and index 1 throws. With none, index 0
            ' throws at once. The Catch therefore always runs, and it is where the writer is
            ' closed and the selection restored.
            While savedPos <> ListBox1.Items.Count
                ListBox1.SelectedIndex = savedPos + 1
                sw.WriteLine(ListBox1.SelectedItem)
                savedPos = savedPos + 1
            End While
        Catch Ex As Exception
            sw.Close()
            ListBox1.SelectedIndex = currentPos
        End Try
        End
    End Sub

    ''' <summary>
    ''' Stores the check state as text: 0 for unchecked, 1 for checked, 2 for indeterminate.
    ''' Button15 saves it in column ex8.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        autopos.Text = CheckBox1.CheckState
    End Sub

    Private Sub autopos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autopos.TextChanged

    End Sub

    Private Sub speed_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
      
    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click

    End Sub

    ''' <summary>
    ''' Copies the record counter into datapos whenever Label9 raises ChangeUICues.
    ''' </summary>
    Private Sub Label9_ChangeUICues(ByVal sender As Object, ByVal e As System.Windows.Forms.UICuesEventArgs) Handles Label9.ChangeUICues
        datapos.Text = Label9.Text

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click

    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
      
    End Sub

    ''' <summary>
    ''' Starts playback from the saved position. Timer13 on this form and Timer14 on other forms
    ''' enable it.
    ''' </summary>
    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        If ListBox1.Text = "" Then
            ListBox1.Items.Add("1")
            ListBox1.SelectedIndex = "0"
        Else
            ListBox1.Items.Add(datapos1.Text)
            ListBox1.SelectedIndex = "0"
        End If
        ' ListBox1 holds a 1-based number, so "3" makes inc 2.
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
        ' Only Button17 stays enabled during playback, so the position can be saved before exit.
        Button17.Enabled = True
        btnUpdate.Enabled = False
        Timer8.Enabled = False
    End Sub

    Private Sub bit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bit.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Remembers where inside the form the mouse was pressed, which MouseMove uses as the drag
    ''' offset.
    ''' </summary>
    Private Sub crawl1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        Try
            izquierda = e.X
            alto = e.Y
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Moves the form with the left button held, keeping the grab point under the cursor. Pressing
    ''' at X 10 and moving to X 30 shifts Left by 20.
    ''' </summary>
    Private Sub crawl1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            Me.Location = New Point(Me.Left + e.X - izquierda, Me.Top + e.Y - alto)
        End If
    End Sub


    ''' <summary>
    ''' After a drag, records the form's location in Label18 and Label19, which Timer5 and Timer11
    ''' read back. It writes the X value to the left-position file, then starts Timer9 to write Y.
    ''' </summary>
    Private Sub crawl1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        Dim Region As Rectangle
        If e.Button = MouseButtons.Left Then
            Me.Cursor = Cursors.SizeAll
            Label18.Text = Me.Location.X.ToString
            Label19.Text = Me.Location.Y.ToString
        End If
        ' The cursor clip is reset only when the flag no is set, and the flag is then cleared.
        If no = True Then
            Cursor.Clip = Region
            no = False
        End If
        Me.Cursor = Cursors.Default
        ListBox2.Items.Clear()
        ListBox3.Items.Clear()
        ListBox2.Items.Add(Label18.Text)
        ListBox3.Items.Add(Label19.Text)
        Dim savedPos As Integer = -1
        Dim currentPos As Integer
        Dim sw As New StreamWriter("D:\channelHD\crawlpos3\crawlposL1.txt")
        currentPos = ListBox2.SelectedIndex
        Try
            ' The same exception-ended loop as in Button17: the single X entry is written, and the
            ' next index throws, which closes the file.
            While savedPos <> ListBox2.Items.Count
                ListBox2.SelectedIndex = savedPos + 1
                sw.WriteLine(ListBox2.SelectedItem)
                savedPos = savedPos + 1
            End While
        Catch Ex As Exception
            sw.Close()
            ListBox2.SelectedIndex = currentPos
        End Try
        ListBox2.SelectedIndex = "0"
        Timer9.Enabled = True
    End Sub


    ''' <summary>
    ''' One-shot step after MouseUp that writes the Y position from Label19 to its own file, using
    ''' the same loop.
    ''' </summary>
    Private Sub Timer9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer9.Tick
        Dim Region As Rectangle
        If no = True Then
            Cursor.Clip = Region
            no = False
        End If
        Me.Cursor = Cursors.Default
        ListBox3.Items.Clear()
        ListBox3.Items.Add(Label19.Text)
        Dim savedPos As Integer = -1
        Dim currentPos As Integer
        Dim sw As New StreamWriter("D:\channelHD\crawlpos3\crawlposT1.txt")
        currentPos = ListBox3.SelectedIndex
        Try
            While savedPos <> ListBox3.Items.Count
                ListBox3.SelectedIndex = savedPos + 1
                sw.WriteLine(ListBox3.SelectedItem)
                savedPos = savedPos + 1
            End While
        Catch Ex As Exception
            sw.Close()
            ListBox3.SelectedIndex = currentPos
        End Try
        ListBox3.SelectedIndex = "0"
        Timer9.Enabled = False
    End Sub

    ''' <summary>
    ''' Slides the whole form left by 100 px per tick until it is fully off the left side. For a
    ''' width of 1280, Left goes 0, -100, ..., -1300, then snaps to -1280 and Timer11 starts.
    ''' </summary>
    Private Sub Timer10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer10.Tick
        If Me.Left > -Me.Width Then
            Timer10.Interval = 1
            Me.Left = Me.Left - 100
        Else
            Me.Left = -Me.Width
            Timer11.Enabled = True
            Timer10.Enabled = False
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    
    End Sub

    Private Sub txttrans_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttrans.TextChanged
       
    End Sub

    
    ''' <summary>
    ''' Slides the form back right by 50 px per tick while Left is negative, then snaps it to the X
    ''' saved in Label18 and lets Timer6 advance. From -1280, the 26th step reaches 20 before the
    ''' snap.
    ''' </summary>
    Private Sub Timer11_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer11.Tick
        banner.Visible = False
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
    ''' With no rows, moves the form to Top 1000 and stops. Otherwise it places the form at the X
    ''' held in ListBox47 and starts playback.
    ''' </summary>
    Private Sub Timer12_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer12.Tick
        If MaxRows = 0 Then
            Me.Top = 1000
            Timer12.Enabled = False
        Else
            Me.Left = ListBox47.Text
            Timer5.Enabled = True
            Timer12.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Like Timer12, but starts playback through Timer8, which restores the saved record position.
    ''' </summary>
    Private Sub Timer13_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer13.Tick
        If MaxRows = 0 Then
            Me.Top = 1000
            Timer13.Enabled = False
        Else
            Timer8.Enabled = True
            Timer13.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs after the last record. It shows each form whose name PlayControl's labels hold and
    ''' starts the Timer8 of crawl1, crawl2 and crawl4, then moves this form to Top 1000.
    ''' </summary>
    Private Sub Timer14_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer14.Tick
        If PlayControl.Label20.Text = "crawl1" Then
            crawl1.Show()
            crawl1.Timer8.Enabled = True
        End If
        If PlayControl.Label10.Text = "crawl2" Then
            crawl2.Show()
            crawl2.Timer8.Enabled = True
        End If
        If PlayControl.Label11.Text = "crawl4" Then
            crawl4.Show()
            crawl4.Timer8.Enabled = True
        End If
        If PlayControl.Label8.Text = "clockDigital" Then
            clockDigital.Show()
        End If
        If PlayControl.Label9.Text = "spotad1" Then
            spotad1.Show()
        End If
        If PlayControl.Label12.Text = "Scoreboard" Then
            Scoreboard.Show()
        End If

        Me.Top = 1000
        ' For Filmscreen or Songscreen, sets the size to 1280 by 720 at the X from its ListBox47
        ' and starts crawl1 as well.
        If PlayControl.Label1.Text = "Filmscreen" Then
            Filmscreen.Left = Filmscreen.ListBox47.Text
            Filmscreen.Height = 720
            Filmscreen.Width = 1280
            crawl1.Show()
            crawl1.Timer8.Enabled = True

        End If
        If PlayControl.Label1.Text = "Songscreen" Then
            Songscreen.Left = Songscreen.ListBox47.Text
            Songscreen.Height = 720
            Songscreen.Width = 1280
            crawl1.Show()
            crawl1.Timer8.Enabled = True
        End If
        Timer15.Enabled = True
        Timer14.Enabled = False
    End Sub

    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged
        Label22.Text = ListBox4.Text
    End Sub

    ''' <summary>
    ''' Counts ticks in i until it equals the number chosen in ListBox4, which is mirrored in
    ''' Label22. From i = 1 with a target of 5, it fires on the fifth tick. It then brings this form
    ''' back to Top 0, closes the other forms, shrinks the screen form and restarts at record 0
    ''' through Timer7.
    ''' </summary>
    Private Sub Timer15_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer15.Tick
        If i = Label22.Text Then
            Me.Top = 0
            i = 1
            Label23.Text = i
            crawl1.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            spotad1.Close()
            Scoreboard.Close()

            If PlayControl.Label1.Text = "Filmscreen" Then
                Filmscreen.Left = Filmscreen.ListBox47.Text + 200
                Filmscreen.Height = 627
                Filmscreen.Width = 1093
            End If
            If PlayControl.Label1.Text = "Songscreen" Then
                Songscreen.Left = Songscreen.ListBox47.Text + 200
                Songscreen.Height = 627
                Songscreen.Width = 1093
            End If
            Timer7.Enabled = True
            Timer15.Enabled = False
        Else
            i = i + 1
            Label23.Text = i
        End If
    End Sub

    ''' <summary>
    ''' One-shot that places the form at the X held in ListBox47.
    ''' </summary>
    Private Sub Timer16_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer16.Tick
        Me.Left = ListBox47.Text
        Timer16.Enabled = False
    End Sub

    ''' <summary>
    ''' Shrinks Filmscreen by 10 px per tick in height and width. The timer is disabled as soon as
    ''' either dimension equals its target.
    ''' </summary>
    Private Sub Timer17_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer17.Tick
        If Filmscreen.Height = 627 Then
            Filmscreen.Height = 627
            Timer17.Enabled = False
        Else
            Filmscreen.Height = Filmscreen.Height - 10
        End If
        If Filmscreen.Width = 1093 Then
            Filmscreen.Width = 1093
            Timer17.Enabled = False
        Else
            Filmscreen.Width = Filmscreen.Width - 10
        End If
    End Sub
End Class
