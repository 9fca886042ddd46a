' Plays stored display records one after another and adds new records to the AddressBook table.
' Playback is a chain of timers, each enabling the next and then disabling itself. Timer8 loads
' the chosen record and hands off to Timer5, which starts either the banner movie (watched by
' Timer2) or the scrolling picture (moved by Timer3). When that finishes, Timer6 moves to the next
' record, Timer7 wraps back to the first, and the form optionally slides out and back in through
' Timer10 and Timer11. The shared cursor inc and the count MaxRows tie the timers to
' NavigateRecords, and Button18 stops the whole chain.
Imports System
Imports System.Threading
Imports System.Threading.Thread
Imports System.Management
Imports WMPLib
Imports Microsoft.DirectX.AudioVideoPlayback
Imports System.Data.OleDb
Imports System.IO

Partial Public Class Crawlersettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Jumps to the last record, locks the record and playback buttons, and fills the editor with
    ''' starting values for a new record. The values are saved only later, by Button21.
    ''' </summary>
    Private Sub btnAddNew1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew1.Click
        TabControl1.Visible = True
        ' NavigateRecords is called only when the cursor actually moves.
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


        txtbn.Text = 0
        bnpos.Text = 0
        txtcn.Text = 0
        cnpos.Text = 0
        txtsc.Text = 0
        ' These defaults use the same column mapping that Button21 writes, for example txtcsw
        ' becomes ex3 and speed becomes ex6.
        scpos.Text = 70
        txtlg1.Text = 0
        lg1pos.Text = 0
        txtlg2.Text = 0
        lg2pos.Text = 867
        txtcsw.Text = 1024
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


    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' The end point is three frames before the last. A 120-frame movie stops when CurrentFrame
        ' reads 117. The two labels are compared as text.
        Label6.Text = banner.TotalFrames - 3
        Label15.Text = banner.CurrentFrame()
        If Label6.Text = Label15.Text Then
            ' Clearing Movie unloads the banner so it cannot be seen during the next step.
            banner.Movie = ""
            ' A style of 1 sends control through the slide-out and slide-in timers before the next
            ' record. Any other value goes straight to Timer6.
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

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' The tick interval comes from bit and the step in pixels from speed, both read again on
        ' each tick. With speed 6 and a 2000-pixel picture, the trip from 1024 to -2000 takes 504
        ' ticks.
        l = bit.Text
        k = speed.Text
        If Pic.Left > 0 - Pic.Width Then
            Timer3.Interval = l
            Pic.Left = Pic.Left - k

        Else
            ' The picture is reset to the right edge only after it has fully left the screen.
            Pic.Left = 1024

            If txtmstyle.Text = 1 Then
                Timer10.Enabled = True
            Else
                Timer6.Enabled = True
            End If
            Timer3.Enabled = False
        End If
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        banner.Movie = ""
        Pic.Visible = False
        ' On the last record nothing happens and this timer stays enabled.
        If inc <> MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1

            Timer4.Enabled = False
            Timer5.Enabled = True
        End If
    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        ' Replaces the selected list entry with the current 1-based position. Timer8 later reads
        ' that entry back as the start point.
        ListBox1.Items.Remove(ListBox1.SelectedItem)
        datapos1.Text = Label9.Text
        ListBox1.Items.Add(datapos1.Text)
        ListBox1.SelectedIndex = "0"


        ' Both labels are reset so Timer2 starts comparing from a clean state.
        Label6.Text = 0
        Label15.Text = 0
        '---------------------------------
        If banner.Visible = True Then
            banner.Play()
            Timer2.Enabled = True
            Timer5.Enabled = False
        End If
        If Pic.Visible = True Then
            Pic.Left = 1024
            Timer3.Enabled = True
            Timer5.Enabled = False
        End If
    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick

        ' Moves to the next record and restarts presentation through Timer5. After the last
        ' record, control passes to Timer7 to wrap around.
        If inc <> MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1

            Timer5.Enabled = True
            Timer6.Enabled = False
        Else
            Timer7.Enabled = True
            Timer6.Enabled = False
        End If
    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        ' With zero rows, MaxRows - 1 is -1, so this branch advances only while inc is not -1.
        If MaxRows = "0" Then


            If inc <> MaxRows - 1 Then
                inc = inc + 1
                NavigateRecords()
                Label9.Text = inc + 1

                Timer7.Enabled = False
                Timer5.Enabled = True
            End If


        Else
            ' Wraps to the first record. If inc is already 0 and there are several rows, nothing
            ' changes and this timer keeps ticking.
            If inc <> 0 Or MaxRows = 1 Then
                inc = 0
                NavigateRecords()
                ' With a single record, the txtbn change handler is called directly instead of
                ' relying on a text change.
                If MaxRows = 1 Then txtbn_TextChanged_1(txtbn, EventArgs.Empty)
                Label9.Text = inc + 1

                Timer7.Enabled = False
                Timer5.Enabled = True
            End If


        End If


    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click

        ' Every playback timer is stopped, so no chained step can enable another one afterwards.
        Timer2.Enabled = False
        Timer3.Enabled = False
        Timer4.Enabled = False
        Timer5.Enabled = False
        Timer6.Enabled = False
        Timer7.Enabled = False
        Timer10.Enabled = False
        Timer11.Enabled = False
        ' A slide may be stopped partway, leaving the form off screen. This puts it back at the
        ' left edge.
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
        ' Timer8 starts playback from the record named in ListBox1.
        Timer8.Enabled = True
        crawl1.Enabled = True
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click

        ' The other form is shown before this one closes.
        frmmain3.Show()
        Me.Close()


    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' CheckState gives 0 or 1 here, and the text mirrors it. Setting the same state back from
        ' autopos does not raise the event again, so the two controls do not loop.
        autopos.Text = CheckBox1.CheckState
    End Sub

    Private Sub autopos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autopos.TextChanged
        ' Any text other than 1 unchecks the box.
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
        ' Keeps datapos in step with the position label.
        datapos.Text = Label9.Text
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click

    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click

    End Sub

    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        ' The list holds a 1-based position, so 1 is subtracted to get the row index. The list
        ' text must be numeric for this conversion to succeed.
        inc = ListBox1.Text - 1
        NavigateRecords()
        Label9.Text = inc + 1

        Timer5.Enabled = True

        ' Editing and navigation stay locked until Button18 stops playback.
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


        ' Runs once: it starts Timer5 and then turns itself off.
        Timer8.Enabled = False
    End Sub

    Private Sub bit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bit.SelectedIndexChanged

    End Sub

    Private Sub txtmstyle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmstyle.TextChanged
        ' Same two-way sync as autopos and CheckBox1, here for the slide style.
        If txtmstyle.Text = 1 Then
            CheckBox2.CheckState = CheckState.Checked
        Else
            CheckBox2.CheckState = CheckState.Unchecked
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        txtmstyle.Text = CheckBox2.CheckState
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' Both branches are identical. They run when the table is empty or when the cursor points
        ' at a row.
        If MaxRows = "0" Then

            ' The command builder supplies the INSERT command that da.Update uses to write the new
            ' row.
            Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
            Dim newRow As DataRow
            newRow = ds.Tables("AddressBook").NewRow()
            ' Each editor field goes to a fixed column, and btnAddNew1 uses the same mapping for
            ' its defaults.
            newRow("FirstName") = txtbn.Text
            newRow("Surname") = bnpos.Text
            newRow("Address1") = txtcn.Text
            newRow("Address2") = cnpos.Text
            newRow("Address3") = txtsc.Text
            newRow("Postcode") = scpos.Text
            newRow("Phone") = txtlg1.Text
            newRow("Email") = lg1pos.Text
            newRow("ex1") = txtlg2.Text
            newRow("ex2") = lg2pos.Text
            newRow("ex3") = txtcsw.Text
            newRow("ex4") = txtcsh.Text
            newRow("ex5") = txtcsa.Text
            newRow("ex6") = speed.Text
            newRow("ex7") = bnpos1.Text
            newRow("ex8") = autopos.Text
            newRow("ex9") = bit.Text
            newRow("ex10") = txtmstyle.Text
            newRow("ex11") = txttrans.Text
            ds.Tables("AddressBook").Rows.Add(newRow)
            da.Update(ds, "AddressBook")
            MsgBox("New File added Succesfully")

            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()

            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True
            '------------------------------------
            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
            con.ConnectionString = dbProvider & dbSource
            ' The table is cleared and filled again from the database so that the cached rows
            ' match the stored ones.
            con.Open()
            ds.Tables("AddressBook").Clear()
            da.Fill(ds, "AddressBook")
            ' The count comes from the table as read again, so it includes the row just added.
            MaxRows = ds.Tables("AddressBook").Rows.Count
            ' The cursor is put on the last row, which is the new one, and both labels show the
            ' new count.
            inc = MaxRows - 1
            Label10.Text = MaxRows
            Label9.Text = MaxRows
            con.Close()

            ' Restores normal navigation. Update, edit and delete stay off until a record is
            ' navigated to again.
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
            Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)

            Dim newRow As DataRow
            newRow = ds.Tables("AddressBook").NewRow()
            newRow("FirstName") = txtbn.Text
            newRow("Surname") = bnpos.Text
            newRow("Address1") = txtcn.Text
            newRow("Address2") = cnpos.Text
            newRow("Address3") = txtsc.Text
            newRow("Postcode") = scpos.Text
            newRow("Phone") = txtlg1.Text
            newRow("Email") = lg1pos.Text
            newRow("ex1") = txtlg2.Text
            newRow("ex2") = lg2pos.Text
            newRow("ex3") = txtcsw.Text
            newRow("ex4") = txtcsh.Text
            newRow("ex5") = txtcsa.Text
            newRow("ex6") = speed.Text
            newRow("ex7") = bnpos1.Text
            newRow("ex8") = autopos.Text
            newRow("ex9") = bit.Text
            newRow("ex10") = txtmstyle.Text
            newRow("ex11") = txttrans.Text
            ds.Tables("AddressBook").Rows.Add(newRow)
            ' Writes the new row through the adapter, in the same way as the empty-table branch.
            da.Update(ds, "AddressBook")
            MsgBox("New File added Succesfully")

            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()

            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True
            '------------------------------------
            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()
            ds.Tables("AddressBook").Clear()
            da.Fill(ds, "AddressBook")
            ' Recounted after the refill so that inc and the labels include the added row.
            MaxRows = ds.Tables("AddressBook").Rows.Count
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
        ' Slides the form left by 100 pixels per tick until it is fully off screen. A 1024-wide
        ' form at 0 takes 11 ticks and then snaps to exactly -1024.
        If Me.Left > 0 - Me.Width Then
            Timer10.Interval = 1
            Me.Left = Me.Left - 100
        Else
            Me.Left = 0 - Me.Width
            ' Hands off to the slide-back timer.
            Timer11.Enabled = True
            Timer10.Enabled = False
        End If
    End Sub


    Private Sub Timer11_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer11.Tick

        ' Slides back by 50 pixels per tick. From -1024 the form reaches 26 after 21 ticks and
        ' then snaps to 0, after which Timer6 moves to the next record.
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
