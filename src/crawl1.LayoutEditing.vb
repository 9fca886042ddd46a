' Edits one layout record that places a banner, a company-name clip, a scrolling image and left
' and right logos on screen, and saves that record as a row of the AddressBook table. The text
' boxes hold the shared state. Trackbars and file dialogs write into them, their TextChanged
' handlers move and resize the media controls, and the commit and update handlers copy the same
' boxes into row columns. Navigation relies on inc, the zero-based current row, and MaxRows, the
' row count. The banner has to be committed first: the company-name and scroll steps refuse to
' proceed while btnComit is still enabled.
Imports System.Data.OleDb

Partial Public Class crawl1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Jumps to the last record. With MaxRows 5, inc becomes 4 and Label9 shows 5, because the
    ''' label is one-based. Nothing is reloaded if the last record is already showing.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        If Not inc = (MaxRows - 1) Then
            inc = MaxRows - 1

            NavigateRecords()
            Label9.Text = inc + 1

        End If

    End Sub


    ''' <summary>
    ''' When rows exist, this returns to the first record (inc 0) unless it is already showing. When
    ''' MaxRows compares equal to "0", it shows the message and then still tests inc against MaxRows
    ''' - 1, which is -1 in that case.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        If MaxRows = "0" Then
            MsgBox("No file")

            If Not inc = (MaxRows - 1) Then
                inc = inc + 1
                NavigateRecords()
                Label9.Text = inc + 1


            End If
        Else
            If Not inc = 0 Then
                inc = 0

                NavigateRecords()
                Label9.Text = inc + 1

            End If

        End If

    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Runs for btnUpdate. It overwrites the current row (index inc) with the edit fields, writes
    ''' the change back, and then returns the form to browsing mode.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        ' The command builder is attached to da before da.Update so that the update command can be
        ' generated from the select command. It is never referenced again, but it has to exist
        ' when Update runs.
        Dim cb As New  _
  OleDbCommandBuilder(da)

        ' Columns are addressed by position here, while the insert handlers use column names.
        ' Index 0 and index 9 are never assigned, so they keep their stored values. txtmstyle and
        ' txttrans are also not written, so those settings change only on insert.
        ds.Tables("AddressBook").Rows(inc).Item(1) = txtbn.Text
        ds.Tables("AddressBook").Rows(inc).Item(2) = bnpos.Text
        ds.Tables("AddressBook").Rows(inc).Item(3) = txtcn.Text
        ds.Tables("AddressBook").Rows(inc).Item(4) = cnpos.Text
        ds.Tables("AddressBook").Rows(inc).Item(5) = txtsc.Text
        ds.Tables("AddressBook").Rows(inc).Item(6) = scpos.Text
        ds.Tables("AddressBook").Rows(inc).Item(7) = txtlg1.Text
        ds.Tables("AddressBook").Rows(inc).Item(8) = lg1pos.Text
        ds.Tables("AddressBook").Rows(inc).Item(10) = txtlg2.Text
        ds.Tables("AddressBook").Rows(inc).Item(11) = lg2pos.Text
        ds.Tables("AddressBook").Rows(inc).Item(12) = txtcsw.Text
        ds.Tables("AddressBook").Rows(inc).Item(13) = txtcsh.Text
        ds.Tables("AddressBook").Rows(inc).Item(14) = txtcsa.Text
        ds.Tables("AddressBook").Rows(inc).Item(15) = speed.Text
        ds.Tables("AddressBook").Rows(inc).Item(16) = bnpos1.Text
        ds.Tables("AddressBook").Rows(inc).Item(17) = autopos.Text
        ds.Tables("AddressBook").Rows(inc).Item(18) = bit.Text




        da.Update(ds, "AddressBook")
        MsgBox("Data updated")

        ' Hides the editing tabs and re-enables record navigation and add/delete. btnUpdate is
        ' hidden, so another edit has to go through btnedit again.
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
    ''' Deletes the current row after a Yes/No confirmation. Answering No leaves everything
    ''' unchanged.
    ''' </summary>
    Private Sub btnDelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim cb As New OleDbCommandBuilder(da)
        Dim msg As DialogResult
        msg = MessageBox.Show("Do you really want to Delete this Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        If msg = DialogResult.No Then
        Else

            If MaxRows = "0" Then
                MsgBox("No More Rows")
            Else
                ' MaxRows is decremented by hand rather than recounted from the table. The view is
                ' then reset to the first row before NavigateRecords redraws it.
                ds.Tables("AddressBook").Rows(inc).Delete()
                MaxRows = MaxRows - 1
                inc = 0
                da.Update(ds, "AddressBook")
                NavigateRecords()

                Label10.Text = MaxRows
                ' Moves one step past the first row when more rows remain. Example: with 3 rows,
                ' deleting one gives MaxRows 2 and inc 0. Since 0 is not 1, inc becomes 1 and
                ' Label9 shows 2. When a single row remains, inc stays 0 and Label9 is not
                ' rewritten.
                If Not inc = (MaxRows - 1) Then
                    inc = inc + 1
                    NavigateRecords()
                    Label9.Text = inc + 1
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Saves the edit fields as a new row, writes it back, reloads the whole table, and switches
    ''' the form out of editing. Both branches run the same steps. The first covers an empty table,
    ''' the second any other state where inc is not -1. With rows present and inc at -1, nothing is
    ''' saved; the only effect is that Picbn becomes visible again.
    ''' </summary>
    Private Sub btnComit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComit.Click
        Dim dr As DataRow
        Dim cb As OleDbCommandBuilder

        Dim c As OleDbCommandBuilder
        Dim ndr As DataRow

        Picbn.Visible = True

        If MaxRows = "0" Then

            cb = New OleDbCommandBuilder(da)

            ' Each text box maps to one named column. For example, bnpos (the banner height) goes
            ' to Surname and bnpos1 (the banner's left offset) goes to ex7. Any reader of these
            ' columns must use the same mapping.
            dr = ds.Tables("AddressBook").NewRow()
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

            ds.Tables("AddressBook").Rows.Add(dr)
            da.Update(ds, "AddressBook")

            MsgBox("New File added Succesfully")

            ' The connection string is assigned and con is closed. The string is then assigned
            ' again before con is opened for the reload.
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
            con.ConnectionString = dbProvider & dbSource

            con.Close()

            ' Switches the second button set (btnCommit2, btnAddNew2, btnUpdate2, btnDelete2) into
            ' browse state alongside the first set.
            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()


            ' The table is cleared before Fill so the refill does not add onto rows already held.
            ' Rows.Count then matches the stored table, and MaxRows is taken from it.
            ds.Tables("AddressBook").Clear()
            da.Fill(ds, "AddressBook")
            MaxRows = ds.Tables("AddressBook").Rows.Count
            Label10.Text = MaxRows
            ' Label9 is set to the row count, so the position display points at the last row,
            ' where the new row was appended.
            Label9.Text = MaxRows

            con.Close()

            ' Disabling btnComit marks the banner as saved. btnCN_Click and Button6_Click_1 check
            ' this flag before letting the next step proceed.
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

        Else


            If Not inc = -1 Then


                c = New OleDbCommandBuilder(da)

                ndr = ds.Tables("AddressBook").NewRow()
                ndr("FirstName") = txtbn.Text
                ndr("Surname") = bnpos.Text
                ndr("Address1") = txtcn.Text
                ndr("Address2") = cnpos.Text
                ndr("Address3") = txtsc.Text
                ndr("Postcode") = scpos.Text
                ndr("Phone") = txtlg1.Text
                ndr("Email") = lg1pos.Text
                ndr("ex1") = txtlg2.Text
                ndr("ex2") = lg2pos.Text
                ndr("ex3") = txtcsw.Text
                ndr("ex4") = txtcsh.Text
                ndr("ex5") = txtcsa.Text
                ndr("ex6") = speed.Text
                ndr("ex7") = bnpos1.Text
                ndr("ex8") = autopos.Text
                ndr("ex9") = bit.Text
                ndr("ex10") = txtmstyle.Text
                ndr("ex11") = txttrans.Text

                ds.Tables("AddressBook").Rows.Add(ndr)
                da.Update(ds, "AddressBook")

                MsgBox("New File added Succesfully")

                dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
                dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
                con.ConnectionString = dbProvider & dbSource

                con.Close()

                btnCommit2.Enabled = False
                btnAddNew2.Enabled = True
                btnUpdate2.Enabled = True
                btnDelete2.Enabled = True

                dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
                dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
                con.ConnectionString = dbProvider & dbSource
                con.Open()


                ds.Tables("AddressBook").Clear()
                da.Fill(ds, "AddressBook")
                MaxRows = ds.Tables("AddressBook").Rows.Count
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

        End If
    End Sub

    ''' <summary>
    ''' The text "0" means no banner and hides it. Any other text is used as the banner's media URL
    ''' and sizes it to 1280 by 140. Setting txtbn.Text from code (btnBN_Click, or loading a record)
    ''' also runs this handler.
    ''' </summary>
    Private Sub txtbn_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbn.TextChanged
        If txtbn.Text = "0" Then
            banner.Visible = False
        Else
            banner.Visible = True

            banner.Height = 140
            banner.Width = 1280


            banner.URL = txtbn.Text
            ' bnpos1 must hold a whole number. Converting empty or non-numeric text to a pixel
            ' position throws InvalidCastException. bnpos is the banner's height, not its top.
            banner.Top = 0
            banner.Left = bnpos1.Text

        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick a banner clip. Picking one hides the four other media controls so the
    ''' banner is shown alone.
    ''' </summary>
    Private Sub btnBN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBN.Click

        Picbn.Visible = False
        ' Enables btnComit before the dialog opens, so even a cancelled pick leaves the banner
        ' counted as unsaved. The company-name and scroll steps then refuse until commit.
        btnComit.Enabled = True

        Dim opf As New OpenFileDialog
        opf = New OpenFileDialog
        opf.Title = "Banner AD"
        opf.InitialDirectory = "d:\channelHD\Banner\"
        opf.Filter = "Image Files(*.swf)|*.swf"
        If opf.ShowDialog = Windows.Forms.DialogResult.OK Then
            banner.Visible = True
            compname.Visible = False
            Pic.Visible = False
            AxWindowsMediaPlayer2.Visible = False
            AxWindowsMediaPlayer3.Visible = False

            banner.URL = opf.FileName
            ' Assigning txtbn.Text fires txtbn_TextChanged_1, which sets the URL again and applies
            ' the default size. bnpos1 must already hold a number at this point.
            txtbn.Text = opf.FileName

        End If

    End Sub

    ''' <summary>
    ''' Starts Timer5 and locks editing and navigation while it runs. Button18 and Button19 are not
    ''' disabled here.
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
    ''' Offsets the banner height from a base of 140, the same default that txtbn_TextChanged_1
    ''' applies. With Option Strict off, Integer + String adds numerically: a trackbar value of 20
    ''' gives 140 + "20" = 160, and Label14 shows "160".
    ''' </summary>
    Private Sub TrackBar5_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar5.Scroll

        Label14.Text = 140 + TrackBar5.Value.ToString()
        ' Writing both bnpos and txtcsh fires their TextChanged handlers, and each of them sets
        ' banner.Height to the same number.
        bnpos.Text = Label14.Text
        txtcsh.Text = Label14.Text
        banner.Top = 0
        banner.Height = bnpos.Text

    End Sub

    ''' <summary>
    ''' With an empty table, only add-new stays enabled and the position label reads 0. With rows
    ''' present, nothing changes.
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
        Else

        End If

    End Sub

    ''' <summary>
    ''' Performs the same save-and-reload as btnComit_Click, with the same condition on MaxRows and
    ''' inc. It also shows Piccn, enables btnCN, and disables itself after saving.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

        Dim dr As DataRow
        Dim cb As OleDbCommandBuilder

        Dim c As OleDbCommandBuilder
        Dim ndr As DataRow
        Piccn.Visible = True

        btnCN.Enabled = True

        If MaxRows = "0" Then

            cb = New OleDbCommandBuilder(da)

            dr = ds.Tables("AddressBook").NewRow()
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

            ds.Tables("AddressBook").Rows.Add(dr)
            da.Update(ds, "AddressBook")

            MsgBox("New File added Succesfully")

            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
            con.ConnectionString = dbProvider & dbSource

            con.Close()

            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()


            ds.Tables("AddressBook").Clear()
            da.Fill(ds, "AddressBook")
            MaxRows = ds.Tables("AddressBook").Rows.Count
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
            ' Disabling Button13 after a save means it has to be enabled again by Button6_Click_1
            ' before another save through it.
            Button13.Enabled = False
            TabControl1.Visible = False

        Else


            If Not inc = -1 Then


                c = New OleDbCommandBuilder(da)

                ndr = ds.Tables("AddressBook").NewRow()
                ndr("FirstName") = txtbn.Text
                ndr("Surname") = bnpos.Text
                ndr("Address1") = txtcn.Text
                ndr("Address2") = cnpos.Text
                ndr("Address3") = txtsc.Text
                ndr("Postcode") = scpos.Text
                ndr("Phone") = txtlg1.Text
                ndr("Email") = lg1pos.Text
                ndr("ex1") = txtlg2.Text
                ndr("ex2") = lg2pos.Text
                ndr("ex3") = txtcsw.Text
                ndr("ex4") = txtcsh.Text
                ndr("ex5") = txtcsa.Text
                ndr("ex6") = speed.Text
                ndr("ex7") = bnpos1.Text
                ndr("ex8") = autopos.Text
                ndr("ex9") = bit.Text
                ndr("ex10") = txtmstyle.Text
                ndr("ex11") = txttrans.Text

                ds.Tables("AddressBook").Rows.Add(ndr)
                da.Update(ds, "AddressBook")

                MsgBox("New File added Succesfully")

                dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
                dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
                con.ConnectionString = dbProvider & dbSource

                con.Close()

                btnCommit2.Enabled = False
                btnAddNew2.Enabled = True
                btnUpdate2.Enabled = True
                btnDelete2.Enabled = True

                dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
                dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
                con.ConnectionString = dbProvider & dbSource
                con.Open()


                ds.Tables("AddressBook").Clear()
                da.Fill(ds, "AddressBook")
                MaxRows = ds.Tables("AddressBook").Rows.Count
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

        End If

    End Sub

    ''' <summary>
    ''' Enforces the step order: the company-name step stays locked while btnComit is enabled,
    ''' meaning the banner has not been committed yet.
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
    ''' The width is written to txtcsw, whose TextChanged handler sets the same width on PictureBox9
    ''' and banner again.
    ''' </summary>
    Private Sub TrackBar12_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar12.Scroll

        txtcsw.Text = TrackBar12.Value.ToString()
        Label50.Text = TrackBar12.Value.ToString()
        PictureBox9.Width = txtcsw.Text
        banner.Width = txtcsw.Text

    End Sub

    ''' <summary>
    ''' Places the company-name clip vertically at the trackbar value in pixels. cnpos is the column
    ''' value saved as Address2.
    ''' </summary>
    Private Sub TrackBar8_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar8.Scroll


        cnpos.Text = TrackBar8.Value.ToString()

        If cnpos.Text = "0" Then

            compname.Top = 0
        Else
            compname.Top = cnpos.Text
        End If

    End Sub

    ''' <summary>
    ''' Keeps txtcsh and bnpos equal, so both of their handlers resize the banner to the trackbar
    ''' value.
    ''' </summary>
    Private Sub TrackBar14_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar14.Scroll

        txtcsh.Text = TrackBar14.Value.ToString()
        Label55.Text = TrackBar14.Value.ToString()
        bnpos.Text = txtcsh.Text
        PictureBox9.Height = txtcsh.Text

    End Sub

    ''' <summary>
    ''' Sets the banner's left offset and mirrors it into txtcsa and bnpos1. Setting
    ''' TrackBar15.Value from code in txtcsa_TextChanged raises ValueChanged but not Scroll, so this
    ''' handler does not re-enter.
    ''' </summary>
    Private Sub TrackBar15_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar15.Scroll


        txtcsa.Text = TrackBar15.Value.ToString()
        Label59.Text = TrackBar15.Value.ToString()
        PictureBox9.Left = txtcsa.Text
        banner.Left = txtcsa.Text
        bnpos1.Text = txtcsa.Text

    End Sub

    ''' <summary>
    ''' txtcsh must hold a whole number. Text that is empty or not numeric throws when it is
    ''' converted to a pixel height.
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
    ''' Treats bnpos as the banner height, keeps the preview box at that height, and pins the banner
    ''' to the top edge.
    ''' </summary>
    Private Sub bnpos_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnpos.TextChanged
        banner.Height = bnpos.Text
        PictureBox9.Height = banner.Height
        Label14.Text = bnpos.Text
        banner.Top = 0

    End Sub

    ''' <summary>
    ''' The text must be a whole number within TrackBar15's Minimum to Maximum range. Otherwise the
    ''' Value assignment throws before the controls move.
    ''' </summary>
    Private Sub txtcsa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcsa.TextChanged


        TrackBar15.Value = txtcsa.Text
        PictureBox9.Left = txtcsa.Text
        banner.Left = txtcsa.Text

    End Sub

    Private Sub txtcsw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcsw.TextChanged

        PictureBox9.Width = txtcsw.Text
        banner.Width = txtcsw.Text

    End Sub

    ''' <summary>
    ''' Syncs TrackBar1 and txtcsa to the banner's left offset. The value must also fit TrackBar1's
    ''' range, or the Value assignment throws.
    ''' </summary>
    Private Sub bnpos1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnpos1.TextChanged


        TrackBar1.Value = bnpos1.Text
        banner.Left = bnpos1.Text
        txtcsa.Text = bnpos1.Text

    End Sub

    ''' <summary>
    ''' Moves the banner and preview box horizontally. Writing bnpos1 fires bnpos1_TextChanged,
    ''' which sets TrackBar1.Value to the value it already has.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll

        bnpos1.Text = TrackBar1.Value.ToString()
        Label4.Text = TrackBar1.Value.ToString()
        banner.Left = bnpos1.Text
        PictureBox9.Left = bnpos1.Text

    End Sub

    ''' <summary>
    ''' The text "0" hides the company-name clip. Any other text loads it at 1280 by 70, placed at
    ''' the top offset in cnpos, and hides the banner.
    ''' </summary>
    Private Sub txtcn_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcn.TextChanged

        If txtcn.Text = "0" Then
            compname.Visible = False
        Else

            compname.Visible = True
            banner.Visible = False


            compname.URL = txtcn.Text
            compname.Width = 1280
            compname.Height = 70
            compname.Top = cnpos.Text

        End If

    End Sub

    ''' <summary>
    ''' The text "0" hides the scroll image. Otherwise Pic.Load reads the file immediately and
    ''' throws if the path cannot be loaded. scpos supplies the top offset.
    ''' </summary>
    Private Sub txtsc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsc.TextChanged
        If txtsc.Text = "0" Then
            Pic.Visible = False
        Else

            Pic.Visible = True
            banner.Visible = False

            Pic.Load(txtsc.Text)
            Pic.Top = scpos.Text
        End If

    End Sub

    ''' <summary>
    ''' The text "0" hides the left logo player. Otherwise the player plays this path at the
    ''' horizontal offset in lg1pos, and the banner is hidden.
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
    ''' This is the right-logo counterpart of txtlg1_TextChanged, using lg2pos as the horizontal
    ''' offset.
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
    ''' Picks the scroll image. The btnComit check only decides whether Button13 gets enabled; the
    ''' file dialog opens either way.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Dim opf As New OpenFileDialog

        If btnComit.Enabled = True Then

            MsgBox("Please save Banner File")

        Else


            Button13.Enabled = True

        End If

        opf = New OpenFileDialog
        opf.Title = "Scroll"
        opf.InitialDirectory = "d:\channelHD\Scroll\"
        opf.Filter = "Image Files(*.gif)|*.gif"
        If opf.ShowDialog = Windows.Forms.DialogResult.OK Then
            Pic.Visible = True

            Pic.ImageLocation = opf.FileName
            ' Assigning txtsc.Text fires txtsc_TextChanged, which loads the same file again
            ' through Pic.Load and hides the banner.
            txtsc.Text = opf.FileName
            Pic.Top = scpos.Text

        End If

    End Sub

    ''' <summary>
    ''' Picks the company-name clip. Assigning txtcn.Text fires txtcn_TextChanged_1, which repeats
    ''' the sizing and also hides the banner.
    ''' </summary>
    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click


        Dim opf As New OpenFileDialog
        opf = New OpenFileDialog
        opf.Title = "Company Name"
        opf.InitialDirectory = "D:\channelHD\Company Name"
        opf.Filter = "Image Files(*.swf)|*.swf"
        If opf.ShowDialog = Windows.Forms.DialogResult.OK Then
            compname.Visible = True
            compname.Width = 1280
            compname.Height = 70


            compname.URL = opf.FileName
            txtcn.Text = opf.FileName
            compname.Top = cnpos.Text
        End If

    End Sub

    ''' <summary>
    ''' Picks the left logo. Assigning txtlg1.Text runs txtlg1_TextChanged, which applies lg1pos and
    ''' hides the banner.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click


        Dim opf As New OpenFileDialog
        opf = New OpenFileDialog
        opf.Title = "Company Logo (Left)"
        opf.InitialDirectory = "d:\channelHD\Company Logo L\"
        opf.Filter = "Image Files(*.swf)|*.swf"
        If opf.ShowDialog = Windows.Forms.DialogResult.OK Then
            AxWindowsMediaPlayer2.Visible = True

            AxWindowsMediaPlayer2.URL = opf.FileName
            txtlg1.Text = opf.FileName
            AxWindowsMediaPlayer2.Left = lg1pos.Text
        End If
    End Sub

    ''' <summary>
    ''' Picks the right logo. Assigning txtlg2.Text runs txtlg2_TextChanged, which applies lg2pos
    ''' and hides the banner.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click

        Dim opf As New OpenFileDialog
        opf = New OpenFileDialog
        opf.Title = "Company Logo (Right)"
        opf.InitialDirectory = "d:\channelHD\Company Logo R\"
        opf.Filter = "Image Files(*.swf)|*.swf"
        If opf.ShowDialog = Windows.Forms.DialogResult.OK Then
            AxWindowsMediaPlayer3.Visible = True

            AxWindowsMediaPlayer3.URL = opf.FileName
            txtlg2.Text = opf.FileName
            AxWindowsMediaPlayer3.Left = lg2pos.Text
        End If

    End Sub

End Class
