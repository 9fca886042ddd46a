' Edits the records of the "crawl3" table and previews their banner and scroll layout on the form.
' Add, update and delete handlers copy the form's text boxes into rows of the shared DataSet ds
' and write them back through the shared adapter da. The add and update paths also write
' TextBox2's text to rolltime.txt. The shared fields inc (current row index) and MaxRows (row
' count) tie these handlers together: each one reads or resets them, and Label9 and Label10 show
' them. The remaining handlers keep track bars, position text boxes, the banner player and the Pic
' and PictureBox19 previews in step. Setting one box's Text raises another box's TextChanged, so a
' single scroll can ripple through several handlers.
Partial Public Class Crawlsettings3
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Copies the form's fields into the row at index inc and saves them, then returns the form to
    ''' browse mode. The columns are set by position: columns 1 to 8 and 10 to 20 are written, so
    ''' columns 0 and 9 keep their stored values. Text goes into each column as a string and is
    ''' converted to the column's type; text that does not fit that type throws before anything is
    ''' saved.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
      
        ' The builder attaches itself to da and generates the insert, update and delete commands
        ' that da.Update uses, based on da's select command. Without it, Update has no command for
        ' changed rows.
        Dim cb As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)
        ds.Tables("crawl3").Rows(inc)(1) = txtbn.Text
        ds.Tables("crawl3").Rows(inc)(2) = bnpos.Text
        ds.Tables("crawl3").Rows(inc)(3) = txtcn.Text
        ds.Tables("crawl3").Rows(inc)(4) = cnpos.Text
        ds.Tables("crawl3").Rows(inc)(5) = txtsc.Text
        ds.Tables("crawl3").Rows(inc)(6) = scpos.Text
        ds.Tables("crawl3").Rows(inc)(7) = txtlg1.Text
        ds.Tables("crawl3").Rows(inc)(8) = lg1pos.Text
        ds.Tables("crawl3").Rows(inc)(10) = txtlg2.Text
        ds.Tables("crawl3").Rows(inc)(11) = lg2pos.Text
        ds.Tables("crawl3").Rows(inc)(12) = txtcsw.Text
        ds.Tables("crawl3").Rows(inc)(13) = txtcsh.Text
        ds.Tables("crawl3").Rows(inc)(14) = txtcsa.Text
        ds.Tables("crawl3").Rows(inc)(15) = speed.Text
        ds.Tables("crawl3").Rows(inc)(16) = bnpos1.Text
        ds.Tables("crawl3").Rows(inc)(17) = autopos.Text
        ds.Tables("crawl3").Rows(inc)(18) = bit.Text
        ds.Tables("crawl3").Rows(inc)(19) = txtmstyle.Text
        ds.Tables("crawl3").Rows(inc)(20) = txttrans.Text
        ' Only rows whose state has changed are sent, so here that is the row just edited.
        da.Update(ds, "crawl3")
        MsgBox("Data updated")
        btnedit.Visible = True
        Piccn.Visible = True
        Picbn.Visible = True
        btnUpdate.Visible = False
        TabControl1.Visible = False
        GroupBox2.Enabled = False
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
        Piccn.Visible = True
        Picbn.Visible = True

        ' The list is reduced to the single TextBox2 value, so rolltime.txt always ends up holding
        ' one line.
        ListBox2.Items.Clear()
        ListBox2.Items.Add(TextBox2.Text)
        ' The StreamWriter opens the file in overwrite mode, so the previous contents are
        ' replaced. The folder must already exist, or the constructor throws outside the Try.
        Dim objwriter As New System.IO.StreamWriter("D:\channelHD\Lsizebanner Rolling Time\rolltime.txt")
        Dim workingitem As Integer
        Dim writeindex As Integer = -1
        workingitem = ListBox2.SelectedIndex

        Try
            ' The loop stops by way of the exception. With one item, writeindex goes from -1 to 0
            ' after writing item 0. Then, since 0 is not Count (1), the next step sets
            ' SelectedIndex to 1, which is out of range and throws. The Catch is the only place
            ' the writer is closed, which flushes the line to disk.
            Do Until writeindex = ListBox2.Items.Count
                ListBox2.SelectedIndex = (writeindex + 1)
                ' Write a line of text
                objwriter.WriteLine(ListBox2.SelectedItem)
                'work from item to item in listbox
                writeindex = writeindex + 1
            Loop

        Catch ex As Exception
            objwriter.Close()
            ListBox2.SelectedIndex = workingitem
        End Try

        ' Selects the single item again after the Catch has restored the previous selection.
        ListBox2.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Deletes the current row after a Yes answer, saves the change, and then repositions on the
    ''' remaining rows.
    ''' </summary>
    Private Sub btnDelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
       
        Dim cb As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)

        If (MessageBox.Show("Do you really want to Delete this Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No) Then

        Else
            ' MaxRows is compared with the string "0", so VB converts between the two types here.
            ' A count of zero means there is nothing to delete.
            If MaxRows = "0" Then
                MsgBox("No More Rows")
            Else
                ' Delete only marks the row. It is removed from the database when da.Update runs
                ' two lines later.
                ds.Tables("crawl3").Rows(inc).Delete()
                MaxRows = MaxRows - 1
                ' After a delete the position always restarts at the first row, whichever row was
                ' removed.
                inc = 0
                da.Update(ds, "crawl3")
                NavigateRecords()
                Label10.Text = MaxRows
                ' With three rows before the delete, MaxRows becomes 2 and 0 < 1 holds, so inc
                ' moves to 1 and Label9 shows 2. With two rows before the delete, MaxRows is 1,
                ' inc stays 0 and Label9 shows 1.
                If inc < MaxRows - 1 Then
                    inc = inc + 1
                    NavigateRecords()
                    Label9.Text = inc + 1

                Else
                    Label9.Text = inc + 1
                    Exit Sub
                End If


            End If
        End If


    End Sub

    ''' <summary>
    ''' Adds the form's fields as a new row, saves it, reloads the table, and leaves inc on the last
    ''' row. The two branches run the same steps. The second branch runs only when rows exist and
    ''' inc is not -1; otherwise no row is added, but rolltime.txt is still rewritten.
    ''' </summary>
    Private Sub btnComit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComit.Click
        Picbn.Visible = True
        If MaxRows = "0" Then
            Dim cb As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)
            ' NewRow gives a detached row with the table's schema. It joins the table only at
            ' Rows.Add, and it reaches the database only at da.Update.
            Dim fnewrow As DataRow = ds.Tables("crawl3").NewRow
            fnewrow("FirstName") = txtbn.Text
            fnewrow("Surname") = bnpos.Text
            fnewrow("Address1") = txtcn.Text
            fnewrow("Address2") = cnpos.Text
            fnewrow("Address3") = txtsc.Text
            fnewrow("Postcode") = scpos.Text
            fnewrow("Phone") = txtlg1.Text
            fnewrow("Email") = lg1pos.Text
            fnewrow("ex1") = txtlg2.Text
            fnewrow("ex2") = lg2pos.Text
            fnewrow("ex3") = txtcsw.Text
            fnewrow("ex4") = txtcsh.Text
            fnewrow("ex5") = txtcsa.Text
            fnewrow("ex6") = speed.Text
            fnewrow("ex7") = bnpos1.Text
            fnewrow("ex8") = autopos.Text
            fnewrow("ex9") = bit.Text
            fnewrow("ex10") = txtmstyle.Text
            fnewrow("ex11") = txttrans.Text
            ds.Tables("crawl3").Rows.Add(fnewrow)
            da.Update(ds, "crawl3")
            MsgBox("New File added Succesfully")
            ' The connection string is rebuilt before both the Close and the Open. The Open that
            ' comes before Fill uses this ACE provider and the .mdb path.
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
            ' Clearing before Fill stops Fill from adding the reloaded rows on top of the rows
            ' already held, including the one just added.
            ds.Tables("crawl3").Clear()
            da.Fill(ds, "crawl3")
            ' Example: after adding a fourth row, MaxRows is 4 and inc is 3, and both labels show
            ' 4, which is the one-based position of the last row.
            MaxRows = ds.Tables("crawl3").Rows.Count
            inc = MaxRows - 1
            Label10.Text = MaxRows
            Label9.Text = MaxRows
            ' Fill leaves an already-open connection open, so it is closed explicitly here.
            con.Close()
            ' Commit is disabled again and update, edit and delete stay off until another action
            ' turns them back on.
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

            ' When rows exist, a position of -1 blocks the add entirely.
            If inc <> -1 Then
                Dim cb As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)
                Dim fnewrow As DataRow = ds.Tables("crawl3").NewRow
                fnewrow("FirstName") = txtbn.Text
                fnewrow("Surname") = bnpos.Text
                fnewrow("Address1") = txtcn.Text
                fnewrow("Address2") = cnpos.Text
                fnewrow("Address3") = txtsc.Text
                fnewrow("Postcode") = scpos.Text
                fnewrow("Phone") = txtlg1.Text
                fnewrow("Email") = lg1pos.Text
                fnewrow("ex1") = txtlg2.Text
                fnewrow("ex2") = lg2pos.Text
                fnewrow("ex3") = txtcsw.Text
                fnewrow("ex4") = txtcsh.Text
                fnewrow("ex5") = txtcsa.Text
                fnewrow("ex6") = speed.Text
                fnewrow("ex7") = bnpos1.Text
                fnewrow("ex8") = autopos.Text
                fnewrow("ex9") = bit.Text
                fnewrow("ex10") = txtmstyle.Text
                fnewrow("ex11") = txttrans.Text
                ds.Tables("crawl3").Rows.Add(fnewrow)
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

                TabControl1.Visible = False

            End If
        End If
        ' Same single-line write of TextBox2 to rolltime.txt as in the update handler. It runs
        ' whichever branch was taken above.
        ListBox2.Items.Clear()
        ListBox2.Items.Add(TextBox2.Text)
        'Write lines of text to your raw output file.
        Dim objwriter As New System.IO.StreamWriter("D:\channelHD\Lsizebanner Rolling Time\rolltime.txt")
        Dim workingitem As Integer
        Dim writeindex As Integer = -1

        'working item is the current listitem
        workingitem = ListBox2.SelectedIndex

        Try

            ' Ends through the out-of-range selection past the last item, as in the update
            ' handler. The Catch closes the file.
            Do Until writeindex = ListBox2.Items.Count
                
                ListBox2.SelectedIndex = (writeindex + 1)
            ' Write a line of text
                objwriter.WriteLine(ListBox2.SelectedItem)

                'work from item to item in listbox
                writeindex = writeindex + 1
            Loop
        Catch ex As Exception
            objwriter.Close()
            ListBox2.SelectedIndex = workingitem
        End Try


        ListBox2.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Any change to the banner path text, whether typed, loaded from a record or set by the file
    ''' dialog, updates the banner preview.
    ''' </summary>
    Private Sub txtbn_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbn.TextChanged

        ' The text "0" marks that there is no banner and hides the player instead of loading it.
        If txtbn.Text = "0" Then
            banner.Visible = False

        Else
            banner.Visible = True
            banner.URL = txtbn.Text
            ' Left takes text that VB converts, so empty or non-numeric text throws here.
            banner.Top = 0
            banner.Left = bnpos1.Text
        End If

    End Sub


    ''' <summary>
    ''' Picking a video file fills txtbn, which already runs txtbn_TextChanged_1 (URL and Left). It
    ''' also enables Commit, and btnCN_Click and Button6_Click_1 check that flag to ask for the
    ''' banner to be saved first.
    ''' </summary>
    Private Sub btnBN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBN.Click

        btnComit.Enabled = True
        Dim OpF As New OpenFileDialog
        OpF = New OpenFileDialog
        OpF.Title = "L Size Banner AD"
        OpF.InitialDirectory = "d:\channelHD\Lsizebanner\"
        OpF.Filter = "Image Files(*.mp4)|*.mp4"
        ' On Cancel, txtbn and the previews stay as they were, but Commit remains enabled.
        If OpF.ShowDialog = DialogResult.OK Then
            txtbn.Text = OpF.FileName
            banner.Visible = True
            Pic.Visible = False
            banner.URL = txtbn.Text
        End If
    End Sub

    ''' <summary>
    ''' Starts Timer5 and disables the record and navigation buttons. Button18, Button19 and
    ''' Button13 are left as they were.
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
    ''' The bar gives an offset above a base of 140. For example, a value of 20 gives "160" in
    ''' Label14. Copying that into bnpos and txtcsh sets banner.Height and PictureBox19.Height to
    ''' 160 through their TextChanged handlers as well as here.
    ''' </summary>
    Private Sub TrackBar5_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar5.Scroll

        Label14.Text = 140 + CDbl(TrackBar5.Value.ToString)
        bnpos.Text = Label14.Text
        txtcsh.Text = Label14.Text
        banner.Top = 0
        banner.Height = bnpos.Text

    End Sub

    ''' <summary>
    ''' When the table is empty, turns off the record buttons, leaves only Add enabled and shows the
    ''' position as "0". It does nothing when rows exist.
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

            Button18.Enabled = False
            Button19.Enabled = False
            Label9.Text = "0"

        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Runs the same add, save and reload steps as btnComit_Click. It also enables btnCN, shows
    ''' Piccn, and disables Button13 once the row is added.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

        Piccn.Visible = True
        btnCN.Enabled = True
        If MaxRows = "0" Then
            Dim cb As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)
            Dim fnewrow As DataRow = ds.Tables("crawl3").NewRow
            fnewrow("FirstName") = txtbn.Text
            fnewrow("Surname") = bnpos.Text
            fnewrow("Address1") = txtcn.Text
            fnewrow("Address2") = cnpos.Text
            fnewrow("Address3") = txtsc.Text
            fnewrow("Postcode") = scpos.Text
            fnewrow("Phone") = txtlg1.Text
            fnewrow("Email") = lg1pos.Text
            fnewrow("ex1") = txtlg2.Text
            fnewrow("ex2") = lg2pos.Text
            fnewrow("ex3") = txtcsw.Text
            fnewrow("ex4") = txtcsh.Text
            fnewrow("ex5") = txtcsa.Text
            fnewrow("ex6") = speed.Text
            fnewrow("ex7") = bnpos1.Text
            fnewrow("ex8") = autopos.Text
            fnewrow("ex9") = bit.Text
            fnewrow("ex10") = txtmstyle.Text
            fnewrow("ex11") = txttrans.Text
            ds.Tables("crawl3").Rows.Add(fnewrow)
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
            Button13.Enabled = False
            TabControl1.Visible = False
        Else

            If inc <> -1 Then
                Dim cb As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)
                Dim fnewrow As DataRow = ds.Tables("crawl3").NewRow
                fnewrow("FirstName") = txtbn.Text
                fnewrow("Surname") = bnpos.Text
                fnewrow("Address1") = txtcn.Text
                fnewrow("Address2") = cnpos.Text
                fnewrow("Address3") = txtsc.Text
                fnewrow("Postcode") = scpos.Text
                fnewrow("Phone") = txtlg1.Text
                fnewrow("Email") = lg1pos.Text
                fnewrow("ex1") = txtlg2.Text
                fnewrow("ex2") = lg2pos.Text
                fnewrow("ex3") = txtcsw.Text
                fnewrow("ex4") = txtcsh.Text
                fnewrow("ex5") = txtcsa.Text
                fnewrow("ex6") = speed.Text
                fnewrow("ex7") = bnpos1.Text
                fnewrow("ex8") = autopos.Text
                fnewrow("ex9") = bit.Text
                fnewrow("ex10") = txtmstyle.Text
                fnewrow("ex11") = txttrans.Text
                ds.Tables("crawl3").Rows.Add(fnewrow)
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
                Button13.Enabled = False
                TabControl1.Visible = False

            End If
        End If

    End Sub

    ''' <summary>
    ''' The enabled state of btnComit stands for an unsaved banner. While it is on, only the
    ''' reminder is shown and Piccn stays visible.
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
    ''' Width flows one way from the bar to txtcsw. txtcsw_TextChanged then sets the same two widths
    ''' again, with the same value.
    ''' </summary>
    Private Sub TrackBar12_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar12.Scroll

        txtcsw.Text = TrackBar12.Value.ToString
        Label50.Text = TrackBar12.Value.ToString
        PictureBox19.Width = txtcsw.Text
        banner.Width = txtcsw.Text

    End Sub

    Private Sub TrackBar8_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar8.Scroll

    End Sub

    ''' <summary>
    ''' Setting bnpos runs bnpos_TextChanged_1, which makes banner.Height equal to this bar's value
    ''' and copies the value into Label14.
    ''' </summary>
    Private Sub TrackBar14_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar14.Scroll

        txtcsh.Text = TrackBar14.Value.ToString
        Label55.Text = TrackBar14.Value.ToString
        bnpos.Text = txtcsh.Text
        PictureBox19.Height = txtcsh.Text

    End Sub

    ''' <summary>
    ''' Setting txtcsa starts a chain. txtcsa_TextChanged moves this bar and sets bnpos1.
    ''' bnpos1_TextChanged then moves TrackBar1 and writes the same text back to txtcsa. The chain
    ''' stops there because that text is unchanged, so no further TextChanged is raised.
    ''' </summary>
    Private Sub TrackBar15_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar15.Scroll

        txtcsa.Text = TrackBar15.Value.ToString
        Label59.Text = TrackBar15.Value.ToString
        PictureBox19.Left = txtcsa.Text

    End Sub

    ''' <summary>
    ''' Empty or non-numeric text throws at the conversion to Height. This includes the moment the
    ''' box is cleared while typing.
    ''' </summary>
    Private Sub txtcsh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcsh.TextChanged

        PictureBox19.Height = txtcsh.Text
        banner.Height = txtcsh.Text

    End Sub

    Private Sub banner_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub bnpos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Height is set from the text first, and PictureBox19 copies the resulting banner height, so
    ''' both keep the same value.
    ''' </summary>
    Private Sub bnpos_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnpos.TextChanged

        banner.Height = bnpos.Text
        PictureBox19.Height = banner.Height
        Label14.Text = bnpos.Text
        banner.Top = 0
    End Sub

    ''' <summary>
    ''' The text is converted into TrackBar15.Value first, so a number outside the bar's Minimum to
    ''' Maximum range throws before the preview moves.
    ''' </summary>
    Private Sub txtcsa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcsa.TextChanged

        TrackBar15.Value = txtcsa.Text
        PictureBox19.Left = txtcsa.Text
        bnpos1.Text = txtcsa.Text

    End Sub

    Private Sub txtcsw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcsw.TextChanged

        PictureBox19.Width = txtcsw.Text
        banner.Width = txtcsw.Text

    End Sub

    ''' <summary>
    ''' bnpos1 and txtcsa mirror each other. The copy back to txtcsa raises TextChanged only when
    ''' the text differs, which ends the back-and-forth after one round.
    ''' </summary>
    Private Sub bnpos1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnpos1.TextChanged

        TrackBar1.Value = bnpos1.Text
        PictureBox19.Left = bnpos1.Text
        txtcsa.Text = bnpos1.Text

    End Sub

    ''' <summary>
    ''' bnpos1 is the left offset that txtbn_TextChanged_1 uses for banner.Left. Here only
    ''' PictureBox19 moves; the banner itself moves on its next path change.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        bnpos1.Text = TrackBar1.Value.ToString
        Label4.Text = TrackBar1.Value.ToString
        PictureBox19.Left = bnpos1.Text

    End Sub

    Private Sub txtcn_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcn.TextChanged

    End Sub

    ''' <summary>
    ''' As with the banner, "0" means no scroll image. Any other text is treated as an image path
    ''' and shown in Pic in place of the banner.
    ''' </summary>
    Private Sub txtsc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsc.TextChanged

        If txtsc.Text = "0" Then
            Pic.Visible = False
        Else
            Pic.Visible = True
            banner.Visible = False
            ' Load reads the file at once, so a missing or unreadable path throws here.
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
    ''' The save reminder does not stop the dialog, so a scroll image can still be picked while the
    ''' banner is unsaved. In that case Button13 simply stays as it was.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim OpF As New OpenFileDialog
        If btnComit.Enabled = True Then
            MsgBox("Please save Banner File")
        Else
            Button13.Enabled = True
        End If
        OpF = New OpenFileDialog
        OpF.Title = "Scroll"
        OpF.InitialDirectory = "d:\channelHD\Scroll\"
        OpF.Filter = "Image Files(*.gif)|*.gif"
        If OpF.ShowDialog = DialogResult.OK Then
            Pic.Visible = True
            Pic.ImageLocation = OpF.FileName
            ' Setting txtsc runs txtsc_TextChanged, which hides the banner and loads the same file
            ' into Pic.
            txtsc.Text = OpF.FileName
            Pic.Top = scpos.Text
        End If
    End Sub

    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click

    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click



    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click

    End Sub


    ''' <summary>
    ''' Writing scpos runs scpos_TextChanged, which moves Pic and sets this bar's Value. Setting
    ''' Value in code does not raise Scroll, so the two handlers do not loop.
    ''' </summary>
    Private Sub TrackBar4_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar4.Scroll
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
        ' The text must parse to a number within TrackBar4's range, or the assignment throws
        ' before Pic moves.
        TrackBar4.Value = scpos.Text
        Pic.Top = scpos.Text
    End Sub

    Private Sub Button15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This and the next two handlers only move their bars to the stored positions. Those bars'
    ''' Scroll handlers are empty, so moving the bars has no further effect.
    ''' </summary>
    Private Sub lg1pos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lg1pos.TextChanged
        TrackBar6.Value = lg1pos.Text
    End Sub

    Private Sub cnpos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cnpos.TextChanged
        TrackBar8.Value = cnpos.Text
    End Sub

    Private Sub lg2pos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lg2pos.TextChanged
        TrackBar10.Value = lg2pos.Text
    End Sub

End Class
