' Lets a user page through the rows of the crawl3 table held in the DataSet ds, edit them in form
' fields, and write edits, deletions and new rows back through the shared adapter da. The
' navigation handlers keep the shared index inc within 0 to MaxRows - 1 and call NavigateRecords
' to load that row into the controls. Label9 shows the one-based position and Label10 shows the
' row count. Trackbars and text boxes mirror each other: a scroll writes a value into a box, and
' that box's TextChanged handler moves or sizes banner, PictureBox9 or Pic, so the saved text
' matches the layout on screen. Saving and adding also switch which buttons are enabled, which
' keeps editing apart from navigation.
Imports System.Data.OleDb
Imports AxWMPLib

Partial Public Class crawl3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Steps back one row. At index 0 it only reports the first record and leaves inc alone.
    ''' Example: with inc 3, inc becomes 2, NavigateRecords loads row 2 and Label9 shows 3.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If inc > 0 Then
            inc -= 1
            NavigateRecords()
            ' inc is zero-based and Label9 is one-based; the Integer becomes text through implicit
            ' conversion.
            Label9.Text = (inc + 1)
        Else
            MsgBox("First Record")
        End If

    End Sub

    ''' <summary>
    ''' Steps forward one row. The stop test compares inc with MaxRows - 1, the last zero-based
    ''' index. With 5 rows, inc 4 shows the message and inc 2 becomes 3.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If inc <> MaxRows - 1 Then
            inc += 1
            NavigateRecords()
            Label9.Text = (inc + 1)
        Else
            MsgBox("No More Rows")
        End If
    End Sub

    ''' <summary>
    ''' Jumps to the last row. When inc is already there it does nothing and shows no message,
    ''' unlike the single-step handlers.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If inc <> MaxRows - 1 Then
            inc = MaxRows - 1
            NavigateRecords()
            Label9.Text = (inc + 1)
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' MaxRows is compared with the string "0", so Visual Basic converts the values for the
        ' test. A zero count gives the message, and any other count resets inc to 0 unless it is
        ' already 0.
        If MaxRows = "0" Then
            MsgBox("No file")
            If inc <> MaxRows - 1 Then
                inc += 1
                NavigateRecords()
                Label9.Text = (inc + 1)
            End If
        ElseIf inc <> 0 Then
            inc = 0
            NavigateRecords()
            Label9.Text = (inc + 1)
        End If

    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Copies the edit fields into the current row by column position and writes the table back.
    ''' The OleDbCommandBuilder attached to da produces the UPDATE command that da.Update needs, so
    ''' it must exist before Update runs. Positions 1 to 8 and 10 to 18 are set; positions 0 and 9
    ''' keep their loaded values.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)

        ' inc must be a valid row index. Rows(inc) throws when the table is empty or inc is out of
        ' range.
        ds.Tables("crawl3").Rows(inc).Item(1) = txtbn.Text
        ds.Tables("crawl3").Rows(inc).Item(2) = bnpos.Text
        ds.Tables("crawl3").Rows(inc).Item(3) = txtcn.Text
        ds.Tables("crawl3").Rows(inc).Item(4) = cnpos.Text
        ds.Tables("crawl3").Rows(inc).Item(5) = txtsc.Text
        ds.Tables("crawl3").Rows(inc).Item(6) = scpos.Text
        ds.Tables("crawl3").Rows(inc).Item(7) = txtlg1.Text
        ds.Tables("crawl3").Rows(inc).Item(8) = lg1pos.Text
        ds.Tables("crawl3").Rows(inc).Item(10) = txtlg2.Text
        ds.Tables("crawl3").Rows(inc).Item(11) = lg2pos.Text
        ds.Tables("crawl3").Rows(inc).Item(12) = txtcsw.Text
        ds.Tables("crawl3").Rows(inc).Item(13) = txtcsh.Text
        ds.Tables("crawl3").Rows(inc).Item(14) = txtcsa.Text
        ds.Tables("crawl3").Rows(inc).Item(15) = speed.Text
        ds.Tables("crawl3").Rows(inc).Item(16) = bnpos1.Text
        ds.Tables("crawl3").Rows(inc).Item(17) = autopos.Text
        ds.Tables("crawl3").Rows(inc).Item(18) = bit.Text

        ' Sends every changed row in the table to the database. After a successful call the
        ' changes are accepted, so a second call sends nothing.
        da.Update(ds, "crawl3")
        MsgBox("Data updated")

        ' Leaves edit mode: the edit tabs are hidden, the update button gives way to the edit
        ' button, and the navigation buttons are enabled again.
        btnedit.Visible = True
        Piccn.Visible = True
        Picbn.Visible = True
        btnUpdate.Visible = False
        TabControl1.Visible = False

        btnAddNew1.Enabled = True
        btnedit.Visible = True
        btnDelete.Enabled = True
        Button7.Enabled = True
        Button8.Enabled = True
        Button9.Enabled = True
        Button10.Enabled = True
        Button16.Enabled = True
        Button17.Enabled = True
        Button18.Enabled = True
        Button19.Enabled = True


        Piccn.Visible = True
        Picbn.Visible = True


    End Sub

    ''' <summary>
    ''' Asks for confirmation, then marks the current row deleted and removes it from the database
    ''' through the DELETE command made by the command builder.
    ''' </summary>
    Private Sub btnDelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)

        If MessageBox.Show("Do you really want to Delete this Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
            Exit Sub
        Else

            ' When the count is zero nothing is deleted.
            If MaxRows = "0" Then
                MsgBox("No More Rows")
            Else
                ' Delete only marks the row. It stays in Rows until da.Update accepts the change,
                ' after which it is removed and the later rows shift down by one.
                ds.Tables("crawl3").Rows(inc).Delete()
                MaxRows = MaxRows - 1
                inc = 0
                da.Update(ds, "crawl3")
                ' This runs after Update, so row 0 is a live row and not one that is only marked
                ' deleted.
                NavigateRecords()

                Label10.Text = MaxRows

                ' With one row left, index 0 is also the last index, so only the label is set.
                ' Example: 4 rows become 3; inc 0 is not 2, so inc becomes 1 and Label9 shows 2.
                If inc = MaxRows - 1 Then
                    Label9.Text = (inc + 1)
                Else
                    ''this is for after deletion, drop to next record... so one does not see blank record !
                    inc = inc + 1
                    NavigateRecords()
                    Label9.Text = (inc + 1)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds a new row from the edit fields, appends and saves it, then refills the table so the
    ''' position and count reflect what was stored. Both branches run the same steps. The first
    ''' covers an empty table and also sets inc to the new last index; the second runs whenever inc
    ''' is not -1 and leaves inc at its earlier value.
    ''' </summary>
    Private Sub btnComit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComit.Click

        Picbn.Visible = True
        If MaxRows = "0" Then
            Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
            Dim newRow As DataRow
            ' NewRow returns a detached row with the table's columns. Each name assigned below
            ' must be a column of the loaded table, or the assignment throws.
            newRow = ds.Tables("crawl3").NewRow()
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

            ' Add attaches the row in the Added state, so da.Update sends it as an INSERT made by
            ' the command builder.
            ds.Tables("crawl3").Rows.Add(newRow)



            da.Update(ds, "crawl3")
            MsgBox("New File added Succesfully")

            ''--loading back again to allow navigation -------

            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()

            ' These belong to a second set of edit buttons and are put back into their idle state
            ' after the add.
            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
            con.ConnectionString = dbProvider & dbSource
            ' con is opened before the reload and closed again once the count has been read.
            con.Open()

            ' Clearing first makes Fill rebuild the table instead of adding to or merging with the
            ' rows already held.
            ds.Tables("crawl3").Clear()
            da.Fill(ds, "crawl3")
            ' The count comes from the table as read again, which holds the appended row.
            MaxRows = ds.Tables("crawl3").Rows.Count

            Label10.Text = MaxRows

            ' The count is also the one-based position of the appended last row, and inc is set to
            ' match it. Example: 6 rows after the add gives Label9 6 and inc 5.
            Label9.Text = MaxRows
            inc = MaxRows - 1

            con.Close()

            'Updating back on form 1
            btnComit.Enabled = False
            ' Back to navigation mode: adding and paging are on, while update, edit and delete
            ' stay off.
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
            TabControl1.Visible = False
        ElseIf inc <> -1 Then

            ' Same sequence as the empty-table branch. Here inc keeps its earlier value while
            ' Label9 is set to the new count.
            Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
            Dim newRow As DataRow
            newRow = ds.Tables("crawl3").NewRow()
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

            ds.Tables("crawl3").Rows.Add(newRow)



            da.Update(ds, "crawl3")
            MsgBox("New File added Succesfully")

            ''--loading back again to allow navigation -------

            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()

            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()

            ds.Tables("crawl3").Clear()
            da.Fill(ds, "crawl3")
            ' Read again after the Fill, so the count includes the appended row.
            MaxRows = ds.Tables("crawl3").Rows.Count

            Label10.Text = MaxRows

            Label9.Text = MaxRows

            con.Close()

            'Updating back on form 1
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
            TabControl1.Visible = False
        End If
    End Sub

    Private Sub txtbn_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbn.TextChanged
        ' The text "0" hides the banner. Any other text becomes the banner's URL and places it at
        ' the top edge with its left offset taken from bnpos1.
        If txtbn.Text = "0" Then
            banner.Visible = False
        Else
            banner.Visible = True
            banner.URL = txtbn.Text
            ' Implicit conversion: bnpos1 must hold a number here. An empty or
            ' non-numeric box throws InvalidCastException.
            banner.Top = 0
            banner.Left = bnpos1.Text
        End If
    End Sub

    Private Sub btnBN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBN.Click

    End Sub

    ''' <summary>
    ''' Starts Timer5 and disables the editing and navigation buttons. Button18 and Button19 are not
    ''' switched off here.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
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
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TrackBar5_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar5.Scroll

        ' The + adds a number to a string, so the string is converted and summed. A trackbar value
        ' of 20 gives 160, which becomes Label14's text.
        Label14.Text = 140 + TrackBar5.Value.ToString
        ' Copying the height into bnpos and txtcsh runs their TextChanged handlers, which resize
        ' banner and PictureBox9 again.
        bnpos.Text = Label14.Text
        txtcsh.Text = Label14.Text
        banner.Top = 0
        banner.Height = bnpos.Text

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' With a zero count the form is put into its empty state: only adding is enabled and the
        ' position reads 0.
        If MaxRows = "0" Then
            btnAddNew1.Enabled = True
            btnUpdate.Enabled = False
            btnDelete.Enabled = False
            Button7.Enabled = False
            Button8.Enabled = False
            Button9.Enabled = False
            Button10.Enabled = False
            Button16.Enabled = False
            Button17.Enabled = False
            Button18.Enabled = False
            Button19.Enabled = False
            Label9.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Runs the same save-new-row sequence as btnComit_Click. It also shows Piccn and enables btnCN
    ''' first, and it disables Button13 after a successful add.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

        Piccn.Visible = True
        btnCN.Enabled = True
        If MaxRows = "0" Then
            Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
            Dim newRow As DataRow
            newRow = ds.Tables("crawl3").NewRow()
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

            ds.Tables("crawl3").Rows.Add(newRow)
            da.Update(ds, "crawl3")
            MsgBox("New File added Succesfully")

            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()

            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()

            ds.Tables("crawl3").Clear()
            da.Fill(ds, "crawl3")
            MaxRows = ds.Tables("crawl3").Rows.Count

            Label10.Text = MaxRows

            Label9.Text = MaxRows

            con.Close()

            'Updating back on form 1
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
            Button13.Enabled = False
            TabControl1.Visible = False

        ElseIf inc <> -1 Then

            Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
            Dim newRow As DataRow
            newRow = ds.Tables("crawl3").NewRow()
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

            ds.Tables("crawl3").Rows.Add(newRow)
            da.Update(ds, "crawl3")
            MsgBox("New File added Succesfully")

            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()

            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()

            ds.Tables("crawl3").Clear()
            da.Fill(ds, "crawl3")
            MaxRows = ds.Tables("crawl3").Rows.Count

            Label10.Text = MaxRows

            Label9.Text = MaxRows

            con.Close()

            'Updating back on form 1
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
            Button13.Enabled = False
            TabControl1.Visible = False

        End If
    End Sub

    Private Sub btnCN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCN.Click

        ' Refuses to go on while btnComit is still enabled. Otherwise it hides Piccn and disables
        ' itself.
        If btnComit.Enabled = True Then
            MsgBox("Please save Banner File")
        Else
            Piccn.Visible = False
            btnCN.Enabled = False
        End If
    End Sub

    Private Sub TrackBar12_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar12.Scroll

        ' The width passes from the trackbar to txtcsw, and setting txtcsw runs
        ' txtcsw_TextChanged, which applies the same width again.
        txtcsw.Text = TrackBar12.Value.ToString
        Label50.Text = TrackBar12.Value.ToString
        PictureBox9.Width = txtcsw.Text
        banner.Width = txtcsw.Text

    End Sub

    Private Sub TrackBar8_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar8.Scroll

        ' cnpos_TextChanged writes this value back into TrackBar8.Value. Setting Value from code
        ' does not raise Scroll, so the two handlers do not loop.
        cnpos.Text = TrackBar8.Value.ToString

    End Sub

    Private Sub TrackBar14_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar14.Scroll

        ' The height goes into both txtcsh and bnpos. Each has a TextChanged handler that sets the
        ' banner and PictureBox9 heights, so the two boxes end up holding the same text.
        txtcsh.Text = TrackBar14.Value.ToString
        Label55.Text = TrackBar14.Value.ToString
        bnpos.Text = txtcsh.Text
        PictureBox9.Height = txtcsh.Text

    End Sub

    Private Sub TrackBar15_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar15.Scroll

        ' The left offset is held in two boxes, txtcsa and bnpos1. Writing bnpos1 runs
        ' bnpos1_TextChanged, which moves TrackBar1 and writes txtcsa again.
        txtcsa.Text = TrackBar15.Value.ToString
        Label59.Text = TrackBar15.Value.ToString
        PictureBox9.Left = txtcsa.Text
        banner.Left = txtcsa.Text
        bnpos1.Text = txtcsa.Text


    End Sub

    Private Sub txtcsh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcsh.TextChanged

        ' The Text converts to Integer implicitly, so this box must hold a whole number whenever
        ' it changes.
        PictureBox9.Height = txtcsh.Text
        banner.Height = txtcsh.Text

    End Sub

    Private Sub banner_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub bnpos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub bnpos_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnpos.TextChanged
        ' PictureBox9 takes its height from banner after that assignment, so the two stay equal.
        ' Label14 shows the same value that TrackBar5's handler writes there.
        banner.Height = bnpos.Text
        PictureBox9.Height = banner.Height
        Label14.Text = bnpos.Text
        banner.Top = 0
    End Sub

    Private Sub txtcsa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcsa.TextChanged

        ' TrackBar15.Value must lie between the trackbar's Minimum and Maximum. A number outside
        ' that range throws ArgumentOutOfRangeException.
        TrackBar15.Value = txtcsa.Text
        PictureBox9.Left = txtcsa.Text
        banner.Left = txtcsa.Text

    End Sub

    Private Sub txtcsw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcsw.TextChanged

        PictureBox9.Width = txtcsw.Text
        banner.Width = txtcsw.Text

    End Sub

    Private Sub bnpos1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnpos1.TextChanged

        ' Keeps TrackBar1, the banner and txtcsa in line with bnpos1. Writing txtcsa in turn runs
        ' txtcsa_TextChanged, which also moves TrackBar15 and PictureBox9.
        TrackBar1.Value = bnpos1.Text
        banner.Left = bnpos1.Text
        txtcsa.Text = bnpos1.Text

    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll

        ' The trackbar sets the text first, and bnpos1_TextChanged then places the banner, so the
        ' two assignments below repeat values that are already set.
        bnpos1.Text = TrackBar1.Value.ToString
        Label4.Text = TrackBar1.Value.ToString
        banner.Left = bnpos1.Text
        PictureBox9.Left = bnpos1.Text


    End Sub

    Private Sub txtcn_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcn.TextChanged

    End Sub

    Private Sub txtsc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsc.TextChanged
        ' The text "0" hides Pic. Any other text is treated as an image path: the banner is
        ' hidden, the image is loaded into Pic, and Pic is placed vertically at scpos.
        If txtsc.Text = "0" Then

            Pic.Visible = False
        Else
            Pic.Visible = True
            banner.Visible = False

            ' Load reads the file synchronously, so a missing or unreadable path throws here.
            Pic.Load(txtsc.Text)
            Pic.Top = scpos.Text

        End If
    End Sub

    Private Sub txtlg1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlg1.TextChanged

    End Sub

    Private Sub txtlg2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlg2.TextChanged

    End Sub

    Private Sub txtcname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Opens a picker for GIF images. The btnComit check only warns or enables Button13; it does
    ''' not stop the dialog from opening.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Dim GetBN As OpenFileDialog
        GetBN = New OpenFileDialog

        If btnComit.Enabled = True Then
            MsgBox("Please save Banner File")
        Else

            Button13.Enabled = True
        End If

        GetBN = New OpenFileDialog


        GetBN.Title = "Scroll"
        GetBN.InitialDirectory = "d:\channelHD\Scroll\"
        ' The filter string is a display label and a file pattern separated by a vertical bar.
        GetBN.Filter = "Image Files(*.gif)|*.gif"

        If GetBN.ShowDialog = Windows.Forms.DialogResult.OK Then
            Pic.Visible = True
            Pic.ImageLocation = GetBN.FileName
            ' Writing txtsc runs txtsc_TextChanged, which hides the banner and loads the chosen
            ' image into Pic again.
            txtsc.Text = GetBN.FileName
            Pic.Top = scpos.Text


        End If

    End Sub

    ''' <summary>
    ''' Lets the user pick an .swf file and stores its path in txtcn. txtcn's TextChanged handler is
    ''' empty, so nothing is previewed.
    ''' </summary>
    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim GetBN As OpenFileDialog
        GetBN = New OpenFileDialog


        GetBN = New OpenFileDialog


        GetBN.Title = "Company Name"
        GetBN.InitialDirectory = "D:\channelHD\Company Name"
        GetBN.Filter = "Image Files(*.swf)|*.swf"

        If GetBN.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtcn.Text = GetBN.FileName
        End If
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click


    End Sub

    Private Sub TrackBar4_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar4.Scroll

        ' Both branches give Pic.Top the same number. Writing scpos also runs scpos_TextChanged,
        ' which sets TrackBar4 and Pic.Top once more.
        scpos.Text = TrackBar4.Value.ToString
        If scpos.Text = "0" Then
            Pic.Top = 0
        Else
            Pic.Top = scpos.Text
        End If
    End Sub

    Private Sub TrackBar6_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar6.Scroll


    End Sub

    Private Sub TrackBar10_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar10.Scroll


    End Sub

    Private Sub scpos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scpos.TextChanged

        ' scpos must hold a whole number within TrackBar4's range, or the assignment throws.
        TrackBar4.Value = scpos.Text
        Pic.Top = scpos.Text


    End Sub

    Private Sub Button15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lg1pos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lg1pos.TextChanged

    End Sub

    Private Sub cnpos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cnpos.TextChanged

        ' Feeds the text back into TrackBar8, so a value loaded or typed into cnpos moves the
        ' slider. The value must be a whole number within the trackbar's range.
        TrackBar8.Value = cnpos.Text
    End Sub

    Private Sub lg2pos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lg2pos.TextChanged

    End Sub

End Class
