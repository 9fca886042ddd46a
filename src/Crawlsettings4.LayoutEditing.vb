' Edits and previews the rows of the "crawl4" table, which is held in the dataset ds, read and
' written through the adapter da, and opened on the connection con. The shared fields inc (index
' of the current row) and MaxRows (row count) drive every navigation, delete and commit handler,
' and each of them calls NavigateRecords after moving inc. Commit handlers copy the text boxes
' into a new row by column name, save it with da.Update, then clear and refill the table to
' recount it. The update handler writes the same boxes into the current row by column position.
' Layout text boxes and track bars feed each other through TextChanged handlers, so one scroll can
' move banner, compname, Pic, the media players and the preview PictureBox9 in a chain.
Imports System.Data.OleDb

Partial Public Class Crawlsettings4
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Handles btnDelete2. Confirmation comes before the empty check, so the user is asked even
    ''' when there is nothing to delete. After a delete the view always returns to the first row:
    ''' with 3 rows, deleting row 2 leaves MaxRows at 2 and inc at 0.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete2.Click

        ' Cb is never read. Building it attaches generated INSERT, UPDATE and DELETE commands to
        ' da, which da.Update needs because the adapter only carries a select.
        Dim Cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)

        If MessageBox.Show("Do you really want to Delete this Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        ' MaxRows is compared with the string "0" through implicit conversion, so the test is true
        ' when the count is zero.
        If MaxRows = "0" Then
            MsgBox("No More Rows")
            Exit Sub
        End If

        ' Delete only marks the row; it stays in Rows until da.Update accepts the change, so the
        ' count cannot be read back here and is decremented by hand.
        ds.Tables("crawl4").Rows(inc).Delete()
        MaxRows = MaxRows - 1
        inc = 0
        ' A successful Update removes the deleted row from the table, so the rows after it move
        ' down one index. Resetting inc to 0 first keeps inc inside the shrunken range.
        da.Update(ds, "crawl4")
        NavigateRecords()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Shows the cached MaxRows, not a fresh count of the table.
        Label10.Text = MaxRows
    End Sub

  
    Private Sub txtbn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbn1.Click
        ' txtbn1 and txtcn2 are separate boxes from txtbn and txtcn. Clicking one of them empties
        ' it.
        txtbn1.Clear()
    End Sub

    Private Sub txtbn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbn1.TextChanged

    End Sub
    Private Sub txtcn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcn2.Click
        txtcn2.Clear()
    End Sub

    Private Sub txtcn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcn2.TextChanged

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
       
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Label9 shows a 1-based position: stepping back from inc 2 to inc 1 displays "2".
        If inc > 0 Then
            inc = inc - 1
            NavigateRecords()
            Label9.Text = inc + 1
        Else
            MsgBox("First Record")
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' The upper bound is MaxRows - 1. With 5 rows, inc 4 shows the message and inc stays put.
        If inc <> MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1
        Else
            MsgBox("No More Rows")
        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Jumps to the last row. When it is already current, nothing happens and no message is
        ' shown.
        If inc <> MaxRows - 1 Then
            inc = MaxRows - 1
            NavigateRecords()
            Label9.Text = inc + 1

        End If
    End Sub
   

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' On an empty table MaxRows - 1 is -1, so the inner test compares inc with -1 before the
        ' handler exits.
        If MaxRows = "0" Then
            MsgBox("No file")
            If inc <> MaxRows - 1 Then
                inc = inc + 1
                NavigateRecords()
                Label9.Text = inc + 1
            End If
            Exit Sub
        End If

        ' From any row other than the first, inc becomes 0 and Label9 reads "1". When the first
        ' row is already current the handler returns without redrawing.
        If inc <> 0 Then
            inc = 0
            NavigateRecords()
            Label9.Text = inc + 1

        Else
            Exit Sub

        End If
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    
    End Sub


    ''' <summary>
    ''' Handles btnUpdate. It writes the form into the current row inc by column ordinal, not by
    ''' name. Ordinals 0 and 9 are not assigned, so they keep their stored values. The row becomes
    ''' Modified, and da.Update sends it through the builder's UPDATE command.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Dim Cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
        ' Each assignment goes through the column's type. Text that the column type cannot accept
        ' raises an error before anything is sent to the database.
        ds.Tables("crawl4").Rows(inc).Item(1) = txtbn.Text
        ds.Tables("crawl4").Rows(inc).Item(2) = bnpos.Text
        ds.Tables("crawl4").Rows(inc).Item(3) = txtcn.Text
        ds.Tables("crawl4").Rows(inc).Item(4) = cnpos.Text
        ds.Tables("crawl4").Rows(inc).Item(5) = txtsc.Text
        ds.Tables("crawl4").Rows(inc).Item(6) = scpos.Text
        ds.Tables("crawl4").Rows(inc).Item(7) = txtlg1.Text
        ds.Tables("crawl4").Rows(inc).Item(8) = lg1pos.Text
        ds.Tables("crawl4").Rows(inc).Item(10) = txtlg2.Text
        ds.Tables("crawl4").Rows(inc).Item(11) = lg2pos.Text

        ds.Tables("crawl4").Rows(inc).Item(12) = txtcsw.Text
        ds.Tables("crawl4").Rows(inc).Item(13) = txtcsh.Text
        ds.Tables("crawl4").Rows(inc).Item(14) = txtcsa.Text
        ds.Tables("crawl4").Rows(inc).Item(15) = speed.Text
        ds.Tables("crawl4").Rows(inc).Item(16) = bnpos1.Text
        ds.Tables("crawl4").Rows(inc).Item(17) = autopos.Text
        ds.Tables("crawl4").Rows(inc).Item(18) = bit.Text
        ds.Tables("crawl4").Rows(inc).Item(19) = txtmstyle.Text
        ds.Tables("crawl4").Rows(inc).Item(20) = txttrans.Text

        ' The success message and the control changes below run only if Update returns without an
        ' exception.
        da.Update(ds, "crawl4")
        MsgBox("Data updated")
        ' Returns the form to browsing: TabControl1 is hidden, and the add, delete and navigation
        ' buttons are enabled again.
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
        Button15.Enabled = True
        Button16.Enabled = True
        Button17.Enabled = True
        Button18.Enabled = True
        Button19.Enabled = True
        Button22.Enabled = True
        Piccn.Visible = True
        Picbn.Visible = True
    End Sub

    ''' <summary>
    ''' Handles btnDelete. It follows the same steps as btnDelete_Click and then refreshes both
    ''' labels. After the delete inc is 0. If more than one row remains, inc moves to 1: with 4 rows
    ''' left, Label9 reads "2".
    ''' </summary>
    Private Sub btnDelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim Cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)

        If MessageBox.Show("Do you really want to Delete this Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        If MaxRows = "0" Then
            MsgBox("No More Rows")
            Exit Sub
        End If

        ds.Tables("crawl4").Rows(inc).Delete()
        MaxRows = MaxRows - 1
        inc = 0
        da.Update(ds, "crawl4")
        NavigateRecords()
        Label10.Text = MaxRows

        ' With a single row left, 0 < 0 is false, so inc stays 0 and Label9 reads "1".
        If inc < MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1
        Else
            Label9.Text = inc + 1
        End If

    End Sub

    ''' <summary>
    ''' Saves the form as a new row. There are two branches with the same body: one for an empty
    ''' table and one for inc &lt;&gt; -1. With rows present and inc at -1, nothing is saved and
    ''' only Picbn changes.
    ''' </summary>
    Private Sub btnComit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComit.Click
        Picbn.Visible = True
        If MaxRows = "0" Then
            Dim Cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)

            ' NewRow gives a detached row with the table's columns. Rows.Add marks it Added, so
            ' da.Update issues an INSERT for it alone.
            Dim NewRow As DataRow = ds.Tables("crawl4").NewRow()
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
            ds.Tables("crawl4").Rows.Add(NewRow)
            da.Update(ds, "crawl4")
            MsgBox("New File added Succesfully")
            ' The connection string is rebuilt from the shared dbProvider and dbSource fields
            ' before con is closed here and again before it is reopened below.
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl4.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()
            ' Enables the second set of buttons, ending with "2", which is separate from the
            ' btnComit group handled further down.
            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl4.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()
            ' The table is cleared before Fill. Without that, Fill would append a second copy of
            ' every row. Refilling also brings back the stored form of the new row.
            ds.Tables("crawl4").Clear()
            da.Fill(ds, "crawl4")
            ' MaxRows is recounted from the table as read again, which now includes the row just
            ' added. The new row is last, so both labels show the count: 4 rows become 5
            ' and Label9 reads "5".
            MaxRows = ds.Tables("crawl4").Rows.Count
            ' The new row is current, but NavigateRecords is not called. The boxes keep the values
            ' just typed, and those match that row.
            inc = MaxRows - 1
            Label10.Text = MaxRows
            Label9.Text = MaxRows
            con.Close()
            ' After a commit only adding and navigation stay available. Update, edit and delete
            ' are disabled until NavigateRecords or another handler turns them on.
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
            Exit Sub
        End If

        ' Same steps as the empty-table branch, for a table that already has rows.
        If inc <> -1 Then
            Dim Cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)

            Dim NewRow As DataRow = ds.Tables("crawl4").NewRow()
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
            ds.Tables("crawl4").Rows.Add(NewRow)
            da.Update(ds, "crawl4")
            MsgBox("New File added Succesfully")
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl4.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()
            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl4.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()
            ds.Tables("crawl4").Clear()
            da.Fill(ds, "crawl4")
            MaxRows = ds.Tables("crawl4").Rows.Count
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
            TabControl1.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' txtbn holds the banner source. A text of "0" hides the banner and leaves its size and
    ''' position untouched.
    ''' </summary>
    Private Sub txtbn_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbn.TextChanged
        If txtbn.Text = "0" Then
            banner.Visible = False
            Exit Sub
        End If

        banner.Visible = True
        ' The fixed 1280 by 140 size is applied on every change, so height and width set by the
        ' track bars are overwritten whenever the source changes.
        banner.Height = 140
        banner.Width = 1280
        banner.URL = txtbn.Text
        ' Top is pinned to the top edge; Left converts bnpos1 implicitly. Empty or non-numeric
        ' text throws InvalidCastException, and by then URL is already set.
        banner.Top = 0
        banner.Left = bnpos1.Text
    End Sub

    ''' <summary>
    ''' Picks a .swf file for the banner and hides the other display elements so the banner can be
    ''' previewed alone. Enabling btnComit also acts as a "banner not saved" flag, which btnCN_Click
    ''' and Button6_Click_1 test.
    ''' </summary>
    Private Sub btnBN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBN.Click
        Picbn.Visible = False
        btnComit.Enabled = True
        Dim o3 As New System.Windows.Forms.OpenFileDialog
        o3 = New OpenFileDialog
        o3.Title = "Banner AD"
        o3.InitialDirectory = "d:\channelHD\Banner\"
        o3.Filter = "Image Files(*.swf)|*.swf"
        If o3.ShowDialog() = DialogResult.OK Then
            banner.Visible = True
            compname.Visible = False
            Pic.Visible = False
            AxWindowsMediaPlayer2.Visible = False
            AxWindowsMediaPlayer3.Visible = False
            banner.URL = o3.FileName
            ' Setting txtbn raises txtbn_TextChanged_1, which sets the URL again and applies the
            ' fixed size and the left offset from bnpos1.
            txtbn.Text = o3.FileName
        End If

    End Sub

    ''' <summary>
    ''' Turns on Timer5 and Button22 and locks editing and navigation, so the current row cannot
    ''' change while they run.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Button22.Enabled = True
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
        ' VB's + with an Integer and a String converts the string and adds the numbers: a value of
        ' 20 gives "160", so the height never goes below 140 for non-negative values.
        Label14.Text = 140 + TrackBar5.Value.ToString
        ' Writing bnpos and txtcsh fires bnpos_TextChanged_1 and txtcsh_TextChanged. Both set the
        ' banner height to the same number, so the line after them repeats the result.
        bnpos.Text = Label14.Text
        txtcsh.Text = Label14.Text
        banner.Top = 0
        banner.Height = bnpos.Text


    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' With an empty table, only Add stays enabled and the position label shows "0", because
        ' there is no current row.
        If MaxRows = "0" Then
            btnAddNew1.Enabled = True
            btnUpdate.Enabled = False
            btnDelete.Enabled = False
            Button7.Enabled = False
            Button8.Enabled = False
            Button9.Enabled = False
            Button10.Enabled = False

            Button16.Enabled = False

            Button18.Enabled = False
            Button19.Enabled = False
            Label9.Text = "0"

        End If
    End Sub

    ''' <summary>
    ''' Does the same save as btnComit_Click. It also makes Piccn visible and enables btnCN first,
    ''' and afterwards disables Button13 itself in both branches.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Piccn.Visible = True
        btnCN.Enabled = True
        If MaxRows = "0" Then
            Dim Cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)

            Dim NewRow As DataRow = ds.Tables("crawl4").NewRow()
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
            ds.Tables("crawl4").Rows.Add(NewRow)
            da.Update(ds, "crawl4")
            MsgBox("New File added Succesfully")
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl4.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()
            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl4.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()
            ds.Tables("crawl4").Clear()
            da.Fill(ds, "crawl4")
            MaxRows = ds.Tables("crawl4").Rows.Count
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
            Button13.Enabled = False
            TabControl1.Visible = False
            Exit Sub
        End If

        If inc <> -1 Then
            Dim Cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)

            Dim NewRow As DataRow = ds.Tables("crawl4").NewRow()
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
            ds.Tables("crawl4").Rows.Add(NewRow)
            da.Update(ds, "crawl4")
            MsgBox("New File added Succesfully")
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl4.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()
            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl4.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()
            ds.Tables("crawl4").Clear()
            da.Fill(ds, "crawl4")
            MaxRows = ds.Tables("crawl4").Rows.Count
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
            Button13.Enabled = False
            TabControl1.Visible = False
        End If
    End Sub

    Private Sub btnCN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCN.Click
        ' While btnComit is enabled the banner has not been committed, so the company-name step is
        ' refused until it is.
        If btnComit.Enabled = True Then
            MsgBox("Please save Banner File")
            Exit Sub
        End If
        Piccn.Visible = False
        btnCN.Enabled = False
    End Sub

   Private Sub TrackBar12_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar12.Scroll
        ' Writing txtcsw fires txtcsw_TextChanged, which sets PictureBox9 and banner widths again
        ' to the same value.
        txtcsw.Text = TrackBar12.Value.ToString
        Label50.Text = TrackBar12.Value.ToString
        PictureBox9.Width = txtcsw.Text
        banner.Width = txtcsw.Text
    End Sub

    Private Sub TrackBar8_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar8.Scroll
        cnpos.Text = TrackBar8.Value.ToString
        ' Both paths give the same Top for 0. The "0" case just sets it without converting the
        ' text.
        If cnpos.Text = "0" Then
            compname.Top = 0
            Exit Sub
        End If
        compname.Top = cnpos.Text
    End Sub

    Private Sub TrackBar14_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar14.Scroll
        ' Writing txtcsh fires txtcsh_TextChanged, and writing bnpos fires bnpos_TextChanged_1.
        ' The banner height therefore ends at the raw value, unlike TrackBar5, which adds 140.
        txtcsh.Text = TrackBar14.Value.ToString
        Label55.Text = TrackBar14.Value.ToString
        bnpos.Text = txtcsh.Text
        PictureBox9.Height = txtcsh.Text
    End Sub

    Private Sub TrackBar15_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar15.Scroll
        ' Writing txtcsa fires txtcsa_TextChanged, which sets TrackBar15.Value and bnpos1.
        ' bnpos1_TextChanged then moves TrackBar1 and writes txtcsa again.
        txtcsa.Text = TrackBar15.Value.ToString
        Label59.Text = TrackBar15.Value.ToString
        PictureBox9.Left = txtcsa.Text
    End Sub

    Private Sub txtcsh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcsh.TextChanged
        ' Both sizes come from implicit conversion of the text. Empty or non-numeric text throws
        ' InvalidCastException.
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
        ' PictureBox9 copies the banner's height after it is set, rather than the text, so the
        ' preview follows the banner's resulting size.
        banner.Height = bnpos.Text
        PictureBox9.Height = banner.Height
        Label14.Text = bnpos.Text
        banner.Top = 0
    End Sub

    Private Sub txtcsa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcsa.TextChanged
        ' Setting a TrackBar's Value from code does not raise Scroll, but a number outside its
        ' Minimum to Maximum range throws ArgumentOutOfRangeException.
        TrackBar15.Value = txtcsa.Text
        PictureBox9.Left = txtcsa.Text
        bnpos1.Text = txtcsa.Text
    End Sub

    Private Sub txtcsw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcsw.TextChanged
        PictureBox9.Width = txtcsw.Text
        banner.Width = txtcsw.Text
    End Sub

    Private Sub bnpos1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnpos1.TextChanged
        ' bnpos1 and txtcsa mirror each other through this handler and txtcsa_TextChanged. The
        ' loop ends because the second write carries the same text, and a TextBox raises
        ' TextChanged only when the text differs.
        TrackBar1.Value = bnpos1.Text
        PictureBox9.Left = bnpos1.Text
        txtcsa.Text = bnpos1.Text
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' Writing bnpos1 fires bnpos1_TextChanged, which sets TrackBar1.Value to the same number
        ' and copies it on to txtcsa and PictureBox9.
        bnpos1.Text = TrackBar1.Value.ToString
        Label4.Text = TrackBar1.Value.ToString
        PictureBox9.Left = bnpos1.Text
    End Sub


    Private Sub txtcn_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcn.TextChanged
        ' A text of "0" hides compname and leaves its other settings as they are.
        If txtcn.Text = "0" Then
            compname.Visible = False
            Exit Sub
        End If
        compname.Visible = True
        ' Showing the company name hides the banner. txtsc, txtlg1 and txtlg2 do the same, so the
        ' last non-"0" source set decides what is previewed.
        banner.Visible = False
        compname.URL = txtcn.Text
        compname.Width = 1280
        compname.Height = 70
        ' Top comes from cnpos, so cnpos should hold a number before txtcn changes, or the
        ' conversion throws.
        compname.Top = cnpos.Text

    End Sub

    Private Sub txtsc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsc.TextChanged
        If txtsc.Text = "0" Then
            Pic.Visible = False
            Exit Sub
        End If
        Pic.Visible = True
        banner.Visible = False
        ' Load reads the image immediately. A path that cannot be read throws here, after Pic has
        ' already been made visible.
        Pic.Load(txtsc.Text)
        Pic.Top = scpos.Text
    End Sub

    Private Sub txtlg1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlg1.TextChanged
        If txtlg1.Text = "0" Then
            AxWindowsMediaPlayer2.Visible = False
            Exit Sub
        End If
        AxWindowsMediaPlayer2.Visible = True
        banner.Visible = False
        AxWindowsMediaPlayer2.URL = txtlg1.Text
        ' The left offset comes from lg1pos and is read at the moment the source changes. Later
        ' edits to lg1pos are not applied by this handler.
        AxWindowsMediaPlayer2.Left = lg1pos.Text
    End Sub

    Private Sub txtlg2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlg2.TextChanged
        If txtlg2.Text = "0" Then
            AxWindowsMediaPlayer3.Visible = False
            Exit Sub
        End If
        AxWindowsMediaPlayer3.Visible = True
        banner.Visible = False
        AxWindowsMediaPlayer3.URL = txtlg2.Text
        ' Same as the first player, using lg2pos for the left offset.
        AxWindowsMediaPlayer3.Left = lg2pos.Text
    End Sub

    Private Sub txtcname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim o2 As New System.Windows.Forms.OpenFileDialog
        ' The warning does not stop the dialog. Button13 is enabled only when the banner has
        ' already been committed.
        If btnComit.Enabled = True Then
            MsgBox("Please save Banner File")
        Else
            Button13.Enabled = True
        End If
        o2 = New OpenFileDialog
        o2.Title = "Scroll"
        o2.InitialDirectory = "d:\channelHD\Scroll\"
        o2.Filter = "Image Files(*.gif)|*.gif|Image Files(*.jpg)|*.jpg"
        If (o2.ShowDialog() = DialogResult.OK) Then
            Pic.Visible = True
            Pic.ImageLocation = o2.FileName
            ' Setting txtsc fires txtsc_TextChanged, which loads the same file again through
            ' Pic.Load and hides the banner.
            txtsc.Text = o2.FileName
            Pic.Top = scpos.Text
        End If
    End Sub


End Class
