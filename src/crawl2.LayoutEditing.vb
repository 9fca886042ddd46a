' Edits the rows of the "crawl2" table and previews each one as a live screen layout of a banner,
' a company name, a scrolling picture and left and right logos. Record edits go from the text
' boxes into ds.Tables("crawl2").Rows(inc) and are then written back with da.Update; the add
' handlers append a row, then reopen con and refill the table to recount MaxRows. Sizes and
' positions are kept as text in text boxes, and scroll and TextChanged handlers turn that text
' into control properties. Setting one box raises the TextChanged handlers of the boxes it feeds,
' so one scroll can run several handlers in turn. A file box holding "0" hides its element, and
' btnComit.Enabled marks a banner that has been chosen but not yet saved.
Partial Public Class crawl2
    Inherits System.Windows.Forms.Form

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        ' Creating the command builder registers it with da, so da.Update can build the UPDATE
        ' statement from the adapter's select command. cb is never used again, but the command
        ' needs it to exist.
        Dim cb As New OleDb.OleDbCommandBuilder(da)


        ' Writes the edit boxes into the current row by column position, so this order must match
        ' the column order of the table da fills. inc must be a valid row index; if it is not,
        ' Rows(inc) throws before anything is saved.
        ds.Tables("crawl2").Rows(inc).Item(1) = txtbn.Text
        ds.Tables("crawl2").Rows(inc).Item(2) = bnpos.Text
        ds.Tables("crawl2").Rows(inc).Item(3) = txtcn.Text
        ds.Tables("crawl2").Rows(inc).Item(4) = cnpos.Text
        ds.Tables("crawl2").Rows(inc).Item(5) = txtsc.Text
        ds.Tables("crawl2").Rows(inc).Item(6) = scpos.Text
        ds.Tables("crawl2").Rows(inc).Item(7) = txtlg1.Text
        ds.Tables("crawl2").Rows(inc).Item(8) = lg1pos.Text
        ds.Tables("crawl2").Rows(inc).Item(10) = txtlg2.Text
        ds.Tables("crawl2").Rows(inc).Item(11) = lg2pos.Text
        ds.Tables("crawl2").Rows(inc).Item(12) = txtcsw.Text
        ds.Tables("crawl2").Rows(inc).Item(13) = txtcsh.Text
        ds.Tables("crawl2").Rows(inc).Item(14) = txtcsa.Text
        ds.Tables("crawl2").Rows(inc).Item(15) = speed.Text
        ds.Tables("crawl2").Rows(inc).Item(16) = bnpos1.Text
        ds.Tables("crawl2").Rows(inc).Item(17) = autopos.Text
        ds.Tables("crawl2").Rows(inc).Item(18) = bit.Text


        ' Sends only the rows whose state changed to the database. After a successful update their
        ' RowState goes back to Unchanged.
        da.Update(ds, "crawl2")
        MsgBox("Data updated")

        ' Puts the form back in browse mode: editing is hidden, and the add, delete and navigation
        ' buttons become available again.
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
    ''' Deletes the current row after the user confirms. It then shows the first row, or the second
    ''' one if at least two rows remain.
    ''' </summary>
    Private Sub btnDelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Registers a DELETE command with da, so the Update below can remove the row from the
        ' database.
        Dim cb As New OleDb.OleDbCommandBuilder(da)
        ' Choosing No does nothing. Choosing Yes on an empty table only shows a message.
        If MessageBox.Show("Do you really want to Delete this Record?", _
    "Delete", MessageBoxButtons.YesNo, _
    MessageBoxIcon.Exclamation) = DialogResult.No Then

        ElseIf MaxRows = "0" Then
            MsgBox("No More Rows")
        Else
            ' Delete only marks the row. It leaves the table once da.Update succeeds, because
            ' Update then accepts the change.
            ds.Tables("crawl2").Rows(inc).Delete()
            MaxRows = MaxRows - 1
            ' After the update, inc is 0 and the first remaining row is shown. Example: 3 rows,
            ' one deleted, gives MaxRows 2; 0 >= 1 is false, so inc becomes 1 and Label9 shows 2.
            ' With 2 rows, one deleted, gives MaxRows 1; 0 >= 0 is true, so the view stays on the
            ' first row.
            inc = 0
            da.Update(ds, "crawl2")
            NavigateRecords()
            Label10.Text = MaxRows
            If inc >= MaxRows - 1 Then

            Else
                inc += 1
                NavigateRecords()
                Label9.Text = inc + 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves the layout as a new row. The row is written when the table is empty or when inc is not
    ''' -1; with rows present and inc at -1, nothing happens.
    ''' </summary>
    Private Sub btnComit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComit.Click
        Picbn.Visible = True
        If MaxRows = "0" Then

            ' The command builder lets da.Update generate the INSERT for the row added below.
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            Dim NewRow As DataRow
            NewRow = ds.Tables("crawl2").NewRow()
            ' Columns are filled by name here, from the same boxes that btnUpdate writes by
            ' position, plus the two boxes txtmstyle and txttrans.
            NewRow("FirstName") = txtbn.Text
            NewRow("Surname") = bnpos.Text
            NewRow("Address1") = txtcn.Text
            NewRow("Address2") = cnpos.Text
            NewRow("Address3") = txtsc.Text
            NewRow("Postcode") = scpos.Text
            NewRow("Phone") = txtlg1.Text
            NewRow("Email") = lg1pos.Text
            NewRow("ex1") = txtlg2.Text
            NewRow("ex2") = lg2pos.Text
            NewRow("ex3") = txtcsw.Text
            NewRow("ex4") = txtcsh.Text
            NewRow("ex5") = txtcsa.Text
            NewRow("ex6") = speed.Text
            NewRow("ex7") = bnpos1.Text
            NewRow("ex8") = autopos.Text
            NewRow("ex9") = bit.Text
            NewRow("ex10") = txtmstyle.Text
            NewRow("ex11") = txttrans.Text
            ds.Tables("crawl2").Rows.Add(NewRow)
            da.Update(ds, "crawl2")
            MsgBox("New File added Succesfully")
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl2.mdb"
            ' The connection string is set again before the refill below.
            con.ConnectionString = dbProvider & dbSource
            con.Close()
            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl2.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()
            ' Clearing and refilling the table makes the DataSet match the database after the
            ' insert. The new row count then becomes MaxRows.
            ds.Tables("crawl2").Clear()
            da.Fill(ds, "crawl2")
            MaxRows = ds.Tables("crawl2").Rows.Count
            Label10.Text = MaxRows
            ' The counter shows the last record number, one-based. inc is not moved to that row.
            Label9.Text = MaxRows

            con.Close()
            ' Turning off btnComit clears the unsaved-banner flag that btnCN and Button6 check.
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

        ElseIf inc <> -1 Then
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            Dim NewRow As DataRow
            NewRow = ds.Tables("crawl2").NewRow()
            NewRow("FirstName") = txtbn.Text
            NewRow("Surname") = bnpos.Text
            NewRow("Address1") = txtcn.Text
            NewRow("Address2") = cnpos.Text
            NewRow("Address3") = txtsc.Text
            NewRow("Postcode") = scpos.Text
            NewRow("Phone") = txtlg1.Text
            NewRow("Email") = lg1pos.Text
            NewRow("ex1") = txtlg2.Text
            NewRow("ex2") = lg2pos.Text
            NewRow("ex3") = txtcsw.Text
            NewRow("ex4") = txtcsh.Text
            NewRow("ex5") = txtcsa.Text
            NewRow("ex6") = speed.Text
            NewRow("ex7") = bnpos1.Text
            NewRow("ex8") = autopos.Text
            NewRow("ex9") = bit.Text
            NewRow("ex10") = txtmstyle.Text
            NewRow("ex11") = txttrans.Text
            ds.Tables("crawl2").Rows.Add(NewRow)
            da.Update(ds, "crawl2")
            MsgBox("New File added Succesfully")
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl2.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()
            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl2.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()
            ds.Tables("crawl2").Clear()
            da.Fill(ds, "crawl2")
            MaxRows = ds.Tables("crawl2").Rows.Count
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
            TabControl1.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Runs on every change to txtbn.Text, whether typed or set from code, and shows or hides the
    ''' banner player to match the path.
    ''' </summary>
    Private Sub txtbn_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbn.TextChanged
        ' "0" means the record has no banner.
        If txtbn.Text = "0" Then
            banner.Visible = False

        Else
            banner.Visible = True
            ' The banner first gets a fixed 1280 by 140 size each time. The TrackBar handlers can
            ' change that size later.
            banner.Height = 140
            banner.Width = 1280

            banner.URL = txtbn.Text
            ' Assigning text to an Integer property converts it at run time, so bnpos1 must hold
            ' a whole number or this throws InvalidCastException. bnpos is the banner's height.
            banner.Top = 0
            banner.Left = bnpos1.Text

        End If

    End Sub

    ''' <summary>
    ''' Lets the user pick a banner file and previews it by itself. It marks the banner as unsaved
    ''' by turning on btnComit.
    ''' </summary>
    Private Sub btnBN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBN.Click
        Picbn.Visible = False
        btnComit.Enabled = True

        Dim OpenFileDialog1 As New OpenFileDialog

        OpenFileDialog1 = New OpenFileDialog()
        OpenFileDialog1.Title = "Banner AD"
        OpenFileDialog1.InitialDirectory = "d:\channelHD\Banner\"
        OpenFileDialog1.Filter = "Image Files(*.swf)|*.swf"

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' The other layout elements are hidden, so only the chosen banner is shown.
            banner.Visible = True
            compname.Visible = False
            Pic.Visible = False
            AxWindowsMediaPlayer2.Visible = False
            AxWindowsMediaPlayer3.Visible = False
            banner.URL = OpenFileDialog1.FileName
            ' Setting txtbn also raises txtbn_TextChanged_1, which sets the URL again and resets
            ' the size and left edge from bnpos1.
            txtbn.Text = OpenFileDialog1.FileName

        End If

    End Sub


    ''' <summary>
    ''' Starts Timer5 and turns off editing and navigation while it runs. btnAddNew1 is turned off
    ''' too, but Button18 and Button19 stay enabled.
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


    ''' <summary>
    ''' Sets the banner height to 140 plus the slider offset.
    ''' </summary>
    Private Sub TrackBar5_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar5.Scroll
        ' VB's + with a number and a string turns the string into a number and adds. For example,
        ' a value of 20 gives 160, not "14020".
        Label14.Text = 140 + TrackBar5.Value.ToString
        ' Setting bnpos and txtcsh also raises their TextChanged handlers, which set the banner
        ' and PictureBox9 heights from the same value.
        bnpos.Text = Label14.Text
        txtcsh.Text = Label14.Text
        banner.Top = 0
        banner.Height = bnpos.Text


    End Sub

    ''' <summary>
    ''' When the table is empty, it puts the buttons into the empty-table state: only adding is
    ''' allowed, and the record counter shows 0.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
    ''' Saves the banner in the same way as btnComit. It then shows the company-name step and turns
    ''' itself off.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Piccn.Visible = True
        btnCN.Enabled = True


        ' The branch conditions match btnComit_Click. With rows present and inc at -1, nothing is
        ' saved.
        If MaxRows = "0" Then

            ' The command builder lets da.Update generate the INSERT for this row.
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            Dim NewRow As DataRow
            NewRow = ds.Tables("crawl2").NewRow()
            NewRow("FirstName") = txtbn.Text
            NewRow("Surname") = bnpos.Text
            NewRow("Address1") = txtcn.Text
            NewRow("Address2") = cnpos.Text
            NewRow("Address3") = txtsc.Text
            NewRow("Postcode") = scpos.Text
            NewRow("Phone") = txtlg1.Text
            NewRow("Email") = lg1pos.Text
            NewRow("ex1") = txtlg2.Text
            NewRow("ex2") = lg2pos.Text
            NewRow("ex3") = txtcsw.Text
            NewRow("ex4") = txtcsh.Text
            NewRow("ex5") = txtcsa.Text
            NewRow("ex6") = speed.Text
            NewRow("ex7") = bnpos1.Text
            NewRow("ex8") = autopos.Text
            NewRow("ex9") = bit.Text
            NewRow("ex10") = txtmstyle.Text
            NewRow("ex11") = txttrans.Text
            ds.Tables("crawl2").Rows.Add(NewRow)
            da.Update(ds, "crawl2")
            MsgBox("New File added Succesfully")
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl2.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()
            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl2.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()
            ds.Tables("crawl2").Clear()
            da.Fill(ds, "crawl2")
            MaxRows = ds.Tables("crawl2").Rows.Count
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
            ' Button13 is turned off after the save. Button6 turns it back on.
            Button13.Enabled = False
            TabControl1.Visible = False

        ElseIf inc <> -1 Then
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            Dim NewRow As DataRow
            NewRow = ds.Tables("crawl2").NewRow()
            NewRow("FirstName") = txtbn.Text
            NewRow("Surname") = bnpos.Text
            NewRow("Address1") = txtcn.Text
            NewRow("Address2") = cnpos.Text
            NewRow("Address3") = txtsc.Text
            NewRow("Postcode") = scpos.Text
            NewRow("Phone") = txtlg1.Text
            NewRow("Email") = lg1pos.Text
            NewRow("ex1") = txtlg2.Text
            NewRow("ex2") = lg2pos.Text
            NewRow("ex3") = txtcsw.Text
            NewRow("ex4") = txtcsh.Text
            NewRow("ex5") = txtcsa.Text
            NewRow("ex6") = speed.Text
            NewRow("ex7") = bnpos1.Text
            NewRow("ex8") = autopos.Text
            NewRow("ex9") = bit.Text
            NewRow("ex10") = txtmstyle.Text
            NewRow("ex11") = txttrans.Text
            ds.Tables("crawl2").Rows.Add(NewRow)
            da.Update(ds, "crawl2")
            MsgBox("New File added Succesfully")
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl2.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()
            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl2.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()
            ds.Tables("crawl2").Clear()
            da.Fill(ds, "crawl2")
            MaxRows = ds.Tables("crawl2").Rows.Count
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
            Button13.Enabled = False
            TabControl1.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Stops the user from moving to the company-name step while a chosen banner is still unsaved,
    ''' as shown by btnComit being enabled.
    ''' </summary>
    Private Sub btnCN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCN.Click
        If btnComit.Enabled = True Then
            MsgBox("Please save Banner File")

        Else
            Piccn.Visible = False
            btnCN.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Sets the width of both the banner and its outline box PictureBox9. Setting txtcsw also
    ''' raises txtcsw_TextChanged, which applies the same width.
    ''' </summary>
    Private Sub TrackBar12_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar12.Scroll
        txtcsw.Text = TrackBar12.Value.ToString
        Label50.Text = TrackBar12.Value.ToString
        PictureBox9.Width = txtcsw.Text
        banner.Width = txtcsw.Text


    End Sub

    ''' <summary>
    ''' Moves the company-name player down by the slider value. For 0, both branches give the same
    ''' Top.
    ''' </summary>
    Private Sub TrackBar8_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar8.Scroll
        cnpos.Text = TrackBar8.Value.ToString
        If cnpos.Text = "0" Then

            compname.Top = 0
        Else
            compname.Top = cnpos.Text

        End If

    End Sub

    ''' <summary>
    ''' Setting txtcsh raises txtcsh_TextChanged, and setting bnpos raises bnpos_TextChanged_1.
    ''' Together they apply this height to both the banner and PictureBox9.
    ''' </summary>
    Private Sub TrackBar14_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar14.Scroll
        txtcsh.Text = TrackBar14.Value.ToString
        Label55.Text = TrackBar14.Value.ToString
        bnpos.Text = txtcsh.Text
        PictureBox9.Height = txtcsh.Text

    End Sub

    ''' <summary>
    ''' Moves the banner and its outline box sideways. bnpos1 holds the left edge that is saved with
    ''' the record.
    ''' </summary>
    Private Sub TrackBar15_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar15.Scroll
        txtcsa.Text = TrackBar15.Value.ToString
        Label59.Text = TrackBar15.Value.ToString
        PictureBox9.Left = txtcsa.Text
        banner.Left = txtcsa.Text
        ' Setting bnpos1 raises bnpos1_TextChanged, which moves TrackBar1 and copies the value
        ' back into txtcsa. Because the text is unchanged, TextChanged is not raised again, so the
        ' chain stops.
        bnpos1.Text = txtcsa.Text
    End Sub

    ''' <summary>
    ''' Any change to the height box resizes both the outline and the banner. The text must convert
    ''' to a whole number.
    ''' </summary>
    Private Sub txtcsh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcsh.TextChanged
        PictureBox9.Height = txtcsh.Text
        banner.Height = txtcsh.Text
    End Sub

    Private Sub banner_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub bnpos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Shows the banner at the top with the height from bnpos, and keeps the outline box and
    ''' Label14 in step.
    ''' </summary>
    Private Sub bnpos_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnpos.TextChanged
        banner.Height = bnpos.Text
        PictureBox9.Height = banner.Height
        Label14.Text = bnpos.Text
        banner.Top = 0

    End Sub

    ''' <summary>
    ''' Setting TrackBar15.Value from code does not raise Scroll, so this does not call
    ''' TrackBar15_Scroll again. The value must lie within TrackBar15's Minimum to Maximum, or
    ''' setting it throws.
    ''' </summary>
    Private Sub txtcsa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcsa.TextChanged
        TrackBar15.Value = txtcsa.Text
        PictureBox9.Left = txtcsa.Text
        banner.Left = txtcsa.Text


    End Sub

    ''' <summary>
    ''' Applies the width text to both the outline and the banner. The text must be a whole number.
    ''' </summary>
    Private Sub txtcsw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcsw.TextChanged
        PictureBox9.Width = txtcsw.Text
        banner.Width = txtcsw.Text
    End Sub

    ''' <summary>
    ''' Keeps TrackBar1, the banner's left edge and txtcsa in line with bnpos1. The value must also
    ''' fit TrackBar1's range, or setting Value throws.
    ''' </summary>
    Private Sub bnpos1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnpos1.TextChanged
        TrackBar1.Value = bnpos1.Text
        banner.Left = bnpos1.Text
        txtcsa.Text = bnpos1.Text
    End Sub

    ''' <summary>
    ''' Copying the slider value into bnpos1 raises bnpos1_TextChanged, which sets the same left
    ''' edge and updates txtcsa as well.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        bnpos1.Text = TrackBar1.Value.ToString
        Label4.Text = TrackBar1.Value.ToString
        banner.Left = bnpos1.Text
        PictureBox9.Left = bnpos1.Text


    End Sub

    ''' <summary>
    ''' Shows the company-name player for the path in txtcn, or hides it for "0". Showing it hides
    ''' the banner.
    ''' </summary>
    Private Sub txtcn_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcn.TextChanged

        If txtcn.Text = "0" Then
            compname.Visible = False


        Else
            compname.Visible = True
            banner.Visible = False
            compname.URL = txtcn.Text
            ' The player gets a fixed 1280 by 70 size, with its vertical position taken from
            ' cnpos.
            compname.Width = 1280
            compname.Height = 70
            compname.Top = cnpos.Text

        End If

    End Sub

    ''' <summary>
    ''' Shows the scrolling picture from the path in txtsc, or hides it for "0". Showing it hides
    ''' the banner.
    ''' </summary>
    Private Sub txtsc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsc.TextChanged

        If txtsc.Text = "0" Then
            Pic.Visible = False

        Else
            Pic.Visible = True
            banner.Visible = False
            ' Load reads the file at once, so a path that does not exist throws here instead of
            ' leaving the box empty.
            Pic.Load(txtsc.Text)
            Pic.Top = scpos.Text

        End If

    End Sub

    ''' <summary>
    ''' Shows the left logo player for the path in txtlg1, or hides it for "0". Its left edge comes
    ''' from lg1pos.
    ''' </summary>
    Private Sub txtlg1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlg1.TextChanged

        If txtlg1.Text = "0" Then
            AxWindowsMediaPlayer2.Visible = False

        Else
            AxWindowsMediaPlayer2.Visible = True
            banner.Visible = False
            AxWindowsMediaPlayer2.URL = txtlg1.Text
            AxWindowsMediaPlayer2.Left = lg1pos.Text

        End If


    End Sub

    ''' <summary>
    ''' Shows the right logo player for the path in txtlg2, or hides it for "0". Its left edge comes
    ''' from lg2pos.
    ''' </summary>
    Private Sub txtlg2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlg2.TextChanged
        If txtlg2.Text = "0" Then
            AxWindowsMediaPlayer3.Visible = False

        Else
            AxWindowsMediaPlayer3.Visible = True
            banner.Visible = False

            AxWindowsMediaPlayer3.URL = txtlg2.Text
            AxWindowsMediaPlayer3.Left = lg2pos.Text

        End If
    End Sub

    Private Sub txtcname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Lets the user pick the scrolling picture. The unsaved-banner warning only withholds
    ''' Button13; the file dialog still opens.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim OpenFileDialog1 As New OpenFileDialog
        If btnComit.Enabled = True Then
            MsgBox("Please save Banner File")

        Else


            Button13.Enabled = True
        End If

        OpenFileDialog1 = New OpenFileDialog()
        OpenFileDialog1.Title = "Scroll"
        OpenFileDialog1.InitialDirectory = "d:\channelHD\Scroll\"
        OpenFileDialog1.Filter = "Image Files(*.gif)|*.gif"

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Pic.Visible = True
            Pic.ImageLocation = OpenFileDialog1.FileName
            ' Setting txtsc also raises txtsc_TextChanged, which loads the same file with Pic.Load
            ' and hides the banner.
            txtsc.Text = OpenFileDialog1.FileName
            Pic.Top = scpos.Text

        End If

    End Sub

    ''' <summary>
    ''' Lets the user pick the company-name file. Setting txtcn then raises txtcn_TextChanged_1,
    ''' which also hides the banner.
    ''' </summary>
    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim OpenFileDialog1 As New OpenFileDialog


        OpenFileDialog1 = New OpenFileDialog()
        OpenFileDialog1.Title = "Company Name"
        OpenFileDialog1.InitialDirectory = "D:\channelHD\Company Name"
        OpenFileDialog1.Filter = "Image Files(*.swf)|*.swf"

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            compname.Visible = True
            compname.Width = 1280
            compname.Height = 70

            compname.URL = OpenFileDialog1.FileName
            txtcn.Text = OpenFileDialog1.FileName
            compname.Top = cnpos.Text

        End If

    End Sub

    ''' <summary>
    ''' Lets the user pick the left logo. Setting txtlg1 raises txtlg1_TextChanged, which sets the
    ''' URL again and hides the banner.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim OpenFileDialog1 As New OpenFileDialog


        OpenFileDialog1 = New OpenFileDialog()
        OpenFileDialog1.Title = "Company Logo (Left)"
        OpenFileDialog1.InitialDirectory = "d:\channelHD\Company Logo L\"
        OpenFileDialog1.Filter = "Image Files(*.swf)|*.swf"

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            AxWindowsMediaPlayer2.Visible = True
            AxWindowsMediaPlayer2.URL = OpenFileDialog1.FileName
            txtlg1.Text = OpenFileDialog1.FileName
            AxWindowsMediaPlayer2.Left = lg1pos.Text

        End If

    End Sub

    ''' <summary>
    ''' Lets the user pick the right logo. Setting txtlg2 raises txtlg2_TextChanged, which sets the
    ''' URL again and hides the banner.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim OpenFileDialog1 As New OpenFileDialog

        OpenFileDialog1 = New OpenFileDialog()
        OpenFileDialog1.Title = "Company Logo (Right)"
        OpenFileDialog1.InitialDirectory = "d:\channelHD\Company Logo R\"
        OpenFileDialog1.Filter = "Image Files(*.swf)|*.swf"


        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            AxWindowsMediaPlayer3.Visible = True
            AxWindowsMediaPlayer3.URL = OpenFileDialog1.FileName
            txtlg2.Text = OpenFileDialog1.FileName
            AxWindowsMediaPlayer3.Left = lg2pos.Text

        End If


    End Sub

    ''' <summary>
    ''' Moves the scrolling picture down by the slider value and stores that value in scpos for
    ''' saving. For 0, both branches give Top 0.
    ''' </summary>
    Private Sub TrackBar4_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar4.Scroll
        scpos.Text = TrackBar4.Value.ToString
        If scpos.Text = "0" Then

            Pic.Top = 0
        Else
            Pic.Top = scpos.Text

        End If

    End Sub

    ''' <summary>
    ''' Moves the left logo sideways by the slider value and stores that value in lg1pos for saving.
    ''' For 0, both branches give Left 0.
    ''' </summary>
    Private Sub TrackBar6_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar6.Scroll
        lg1pos.Text = TrackBar6.Value.ToString
        If lg1pos.Text = "0" Then

            AxWindowsMediaPlayer2.Left = 0
        Else
            AxWindowsMediaPlayer2.Left = lg1pos.Text

        End If


    End Sub


End Class
