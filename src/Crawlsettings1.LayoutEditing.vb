' Lets the user page through rows of the "AddressBook" table held in ds, edit or delete the
' current row, add new rows, and lay out the banner, compname, Pic and media player controls on
' screen. The current row is the index inc, checked against the row count MaxRows; each navigation
' handler moves inc, calls NavigateRecords and shows the 1-based position inc + 1 in Label9.
' Saving copies the text boxes into a DataRow, pushes it through da.Update, and then refills the
' table so that MaxRows, inc and the labels match the database. Layout handlers form chains: a
' trackbar writes a text box, and that box's TextChanged handler moves or resizes the banner and
' PictureBox9, so the same text values are both stored and used as pixel sizes. Most of these text
' values become numbers through implicit conversion, so empty or non-numeric text throws.
Imports System.Data
Imports System.Data.OleDb

Partial Public Class Crawlsettings1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Steps back one row. For example, going from inc 3 to 2 shows "3" in Label9. At the first row
    ''' (inc 0) it only shows a message.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If inc > 0 Then
            inc = inc - 1
            NavigateRecords()
            Label9.Text = inc + 1
        Else
            MsgBox("First Record")
 
        End If
    End Sub
    ''' <summary>
    ''' Steps forward one row. With MaxRows 5, going from inc 3 to 4 shows "5"; a further click
    ''' reports that there are no more rows.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If inc <> MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1
        Else
            MsgBox("No More Rows")
 
        End If
    End Sub

    ''' <summary>
    ''' Jumps to the last row. If inc is already MaxRows - 1, nothing happens and no message is
    ''' shown.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If inc <> MaxRows - 1 Then
            inc = MaxRows - 1
            NavigateRecords()
            Label9.Text = inc + 1
        End If
 
    End Sub
    ''' <summary>
    ''' MaxRows is compared with the text "0" by implicit conversion. The message is shown only when
    ''' there are no rows.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If MaxRows = "0" Then
            MsgBox("No file")
            If inc < MaxRows - 1 Then
                inc = inc + 1
                NavigateRecords()
                Label9.Text = inc + 1
            End If
        Else
            ' Jumps to the first row. If the first row is already shown, nothing happens.
            If inc <> 0 Then
                inc = 0
                NavigateRecords()
                Label9.Text = inc + 1
            End If
        End If
    End Sub
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Writes the edit controls back into the current row by column ordinal: columns 1 to 8, then
    ''' 10 to 20. Columns 0 and 9 are left as they were. Rows(inc) throws IndexOutOfRangeException
    ''' if inc is not a valid row index.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        ' Creating the builder attaches it to da, so da.Update can use the commands it generates
        ' for the changed row.
        Dim cb As New OleDbCommandBuilder(da)
        ds.Tables("AddressBook").Rows(inc)(1) = txtbn.Text
        ds.Tables("AddressBook").Rows(inc)(2) = bnpos.Text
        ds.Tables("AddressBook").Rows(inc)(3) = txtcn.Text
        ds.Tables("AddressBook").Rows(inc)(4) = cnpos.Text
        ds.Tables("AddressBook").Rows(inc)(5) = txtsc.Text
        ds.Tables("AddressBook").Rows(inc)(6) = scpos.Text
        ds.Tables("AddressBook").Rows(inc)(7) = txtlg1.Text
        ds.Tables("AddressBook").Rows(inc)(8) = lg1pos.Text
        ds.Tables("AddressBook").Rows(inc)(10) = txtlg2.Text
        ds.Tables("AddressBook").Rows(inc)(11) = lg2pos.Text
        ds.Tables("AddressBook").Rows(inc)(12) = txtcsw.Text
        ds.Tables("AddressBook").Rows(inc)(13) = txtcsh.Text
        ds.Tables("AddressBook").Rows(inc)(14) = txtcsa.Text
        ds.Tables("AddressBook").Rows(inc)(15) = speed.Text
        ds.Tables("AddressBook").Rows(inc)(16) = bnpos1.Text
        ds.Tables("AddressBook").Rows(inc)(17) = autopos.Text
        ds.Tables("AddressBook").Rows(inc)(18) = bit.Text
        ds.Tables("AddressBook").Rows(inc)(19) = txtmstyle.Text
        ds.Tables("AddressBook").Rows(inc)(20) = txttrans.Text
        ' Sends only the modified row to the database. After that, the block hides the edit tab
        ' and re-enables adding, deleting and navigation.
        da.Update(ds, "AddressBook")
        MsgBox("Data updated")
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
        Piccn.Visible = True
        Picbn.Visible = True
    End Sub

    ''' <summary>
    ''' Asks for confirmation first; answering No leaves the data untouched.
    ''' </summary>
    Private Sub btnDelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim cb As New OleDbCommandBuilder(da)
        If MessageBox.Show("Do you really want to Delete this Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
            Return
        End If
        If MaxRows = "0" Then
            MsgBox("No More Rows")
 
        Else
            ' Delete only marks the row in the dataset. The database row is removed by the
            ' da.Update call below, after which the row also leaves the table and the remaining
            ' rows shift down.
            ds.Tables("AddressBook").Rows(inc).Delete()
            MaxRows = MaxRows - 1
            ' Resets to the first row before refreshing the display, because the old index may now
            ' be past the end.
            inc = 0
            da.Update(ds, "AddressBook")
            NavigateRecords()
            Label10.Text = MaxRows
            ' Moves to the second row when at least two rows remain. For example, deleting from 3
            ' rows leaves MaxRows 2, so inc becomes 1 and Label9 shows "2". With one row left, inc
            ' stays 0 and Label9 shows "1".
            If inc < MaxRows - 1 Then
                inc = inc + 1
                NavigateRecords()
                Label9.Text = inc + 1
            Else
                Label9.Text = inc + 1
            End If
            
        End If
    End Sub

    ''' <summary>
    ''' Saves the on-screen layout as a new row, matched to the columns by name. A row is written
    ''' only when the table is empty or inc is not -1; otherwise the click does nothing.
    ''' </summary>
    Private Sub btnComit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComit.Click
        Picbn.Visible = True
        If MaxRows = "0" Then
            ' The builder lets da.Update generate the INSERT for the row added below.
            Dim cb As New OleDbCommandBuilder(da)
            Dim dr As DataRow = ds.Tables("AddressBook").NewRow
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

            ' The row is added to the in-memory table first, and da.Update then inserts it into
            ' the database.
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
            ' The connection is opened explicitly, so Fill leaves it open and the Close below ends
            ' it. Clearing the table first keeps Fill from adding rows on top of the old ones.
            con.Open()
            ds.Tables("AddressBook").Clear()
            da.Fill(ds, "AddressBook")
            ' After the refill, inc points at the last row. For example, 4 rows give MaxRows 4 and
            ' inc 3, so both Label9 and Label10 show "4".
            MaxRows = ds.Tables("AddressBook").Rows.Count
            inc = MaxRows - 1
            Label10.Text = MaxRows
            Label9.Text = MaxRows
            con.Close()
            ' Turning btnComit off clears the "banner not saved" state that btnCN and Button6
            ' check. Edit and delete stay disabled until another step enables them.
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
            Dim cb As New OleDbCommandBuilder(da)
            Dim dr As DataRow = ds.Tables("AddressBook").NewRow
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
    ''' The text "0" hides the banner. Any other text is used as the banner's URL, and the banner is
    ''' given a fixed 1280 by 140 size.
    ''' </summary>
    Private Sub txtbn_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbn.TextChanged
        If txtbn.Text = "0" Then
            banner.Visible = False
        Else
            banner.Visible = True
            banner.Height = 140
            banner.Width = 1280
            banner.URL = txtbn.Text
            ' Top is pinned to the top edge; Left comes from bnpos1 through implicit conversion.
            ' Empty or non-numeric text throws InvalidCastException here.
            banner.Top = 0
            banner.Left = bnpos1.Text
        End If
    End Sub

    Private Sub btnBN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBN.Click
        ' Enabling btnComit marks a banner as picked but not yet saved. btnCN and Button6 check
        ' this before going on.
        Picbn.Visible = False
        btnComit.Enabled = True
        Dim openFD As New OpenFileDialog()
        openFD = New OpenFileDialog()

        openFD.Title = "Banner AD"
        openFD.InitialDirectory = "d:\channelHD\Banner\"
        ' The .mp4 entry comes first, so it is the default filter; the last entry allows any file.
        openFD.Filter = "Video Files(*.mp4)|*.mp4|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.dat)|*.dat|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(*.mpeg)|*.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.webm)|*.webm|All Files(*.*)|*.*"

        ' On Cancel nothing is shown, but Picbn stays hidden and btnComit stays enabled.
        If (openFD.ShowDialog() = DialogResult.OK) Then

            ' Shows only the banner, hiding the name, scroll picture and both media players.
            banner.Visible = True
            compname.Visible = False

            Pic.Visible = False

            AxWindowsMediaPlayer2.Visible = False

            AxWindowsMediaPlayer3.Visible = False
            ' When the path differs from the current text, setting txtbn.Text raises
            ' txtbn_TextChanged. That handler resizes the banner to 1280 by 140, puts it at the top
            ' and applies bnpos1.
            banner.URL = openFD.FileName
            txtbn.Text = openFD.FileName

        End If


    End Sub

    ''' <summary>
    ''' Starts Timer5 and locks adding, editing, deleting and navigation while it runs.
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

        ' The Integer plus String "+" converts the text to a number and adds it. For example, a
        ' trackbar value of 25 gives "165".
        Label14.Text = (140) + (TrackBar5.Value.ToString)
        ' Setting bnpos.Text and txtcsh.Text raises their TextChanged handlers, which also set the
        ' banner and PictureBox9 heights, so the lines below repeat that height.
        bnpos.Text = Label14.Text
        txtcsh.Text = Label14.Text
        banner.Top = 0
        banner.Height = bnpos.Text
    End Sub

    ''' <summary>
    ''' With no rows, this leaves only adding a record enabled and shows position "0".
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
        End If

    End Sub

    ''' <summary>
    ''' Does the same insert, refill and button reset as btnComit_Click. In addition, it shows
    ''' Piccn, enables btnCN and disables itself, so btnCN and Button13 take turns.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Piccn.Visible = True
        btnCN.Enabled = True
        If MaxRows = "0" Then
            Dim cb As New OleDbCommandBuilder(da)
            Dim dr As DataRow = ds.Tables("AddressBook").NewRow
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
        ElseIf inc <> -1 Then
            Dim cb As New OleDbCommandBuilder(da)
            Dim dr As DataRow = ds.Tables("AddressBook").NewRow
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

    ''' <summary>
    ''' Refuses while a banner picked in btnBN_Click is unsaved; that state is shown by btnComit
    ''' being enabled.
    ''' </summary>
    Private Sub btnCN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCN.Click
        If btnComit.Enabled = True Then
            MsgBox("Please save Banner File")
            Exit Sub
        End If

        Piccn.Visible = False
        btnCN.Enabled = False

    End Sub

    Private Sub TrackBar12_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar12.Scroll

        ' Setting txtcsw.Text raises txtcsw_TextChanged, which sets the same two widths the lines
        ' below set.
        txtcsw.Text = TrackBar12.Value.ToString
        Label50.Text = TrackBar12.Value.ToString
        PictureBox9.Width = txtcsw.Text
        banner.Width = txtcsw.Text
    End Sub

    Private Sub TrackBar8_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar8.Scroll
        cnpos.Text = TrackBar8.Value.ToString
         
        ' Both branches put compname at the trackbar value; the value 0 pins it to the top edge.
        If cnpos.Text = "0" Then
            compname.Top = 0
        Else
            compname.Top = cnpos.Text

        End If

    End Sub

    Private Sub TrackBar14_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar14.Scroll
        ' txtcsh and bnpos get the same value, and their TextChanged handlers set the banner
        ' height, Label14 and a Top of 0.
        txtcsh.Text = TrackBar14.Value.ToString
        Label55.Text = TrackBar14.Value.ToString
        bnpos.Text = txtcsh.Text
        PictureBox9.Height = txtcsh.Text
    End Sub

    Private Sub TrackBar15_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar15.Scroll
        ' Setting bnpos1.Text raises bnpos1_TextChanged, which moves the banner and syncs
        ' TrackBar1. The TrackBar.Value assignments in these handlers do not raise Scroll, so the
        ' chain does not loop back here.
        txtcsa.Text = TrackBar15.Value.ToString
        Label59.Text = TrackBar15.Value.ToString
        PictureBox9.Left = txtcsa.Text
        bnpos1.Text = txtcsa.Text
    End Sub

    Private Sub txtcsh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcsh.TextChanged
        ' Has no guard for empty text, unlike txtcsa_TextChanged, so clearing this box throws on
        ' the conversion.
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
        ' The banner height drives the preview; PictureBox9 copies the banner's resulting height
        ' rather than the raw text.
        banner.Height = bnpos.Text
        PictureBox9.Height = banner.Height
        Label14.Text = bnpos.Text
        banner.Top = 0
    End Sub

    Private Sub txtcsa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcsa.TextChanged
        ' Returns early on empty text, so clearing the box does not throw. A value outside
        ' TrackBar15's Minimum to Maximum range still throws ArgumentOutOfRangeException.
        If txtcsa.Text = "" Then Exit Sub
        TrackBar15.Value = txtcsa.Text
        PictureBox9.Left = txtcsa.Text
    End Sub

    Private Sub txtcsw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcsw.TextChanged
        PictureBox9.Width = txtcsw.Text
        banner.Width = txtcsw.Text
    End Sub

    Private Sub bnpos1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnpos1.TextChanged
        ' TrackBar1 must accept the value, or ArgumentOutOfRangeException is thrown. Setting
        ' txtcsa.Text below also moves TrackBar15 and PictureBox9 through txtcsa_TextChanged.
        TrackBar1.Value = bnpos1.Text
        banner.Left = bnpos1.Text
        txtcsa.Text = bnpos1.Text
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' Setting bnpos1.Text already moves the banner and, through txtcsa, PictureBox9; the last
        ' two lines repeat that.
        bnpos1.Text = TrackBar1.Value.ToString
        Label4.Text = TrackBar1.Value.ToString
        banner.Left = bnpos1.Text
        PictureBox9.Left = bnpos1.Text
    End Sub

    Private Sub txtcn_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcn.TextChanged
        ' The text "0" hides the name strip. Any other value shows it at a fixed 1280 by 70 size,
        ' at the cnpos offset, and hides the banner.
        If txtcn.Text = "0" Then
            compname.Visible = False
        Else
            compname.Visible = True
            banner.Visible = False
            compname.Width = 1280
            compname.Height = 70
            compname.Top = cnpos.Text
        End If
    End Sub

    Private Sub txtsc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsc.TextChanged
        ' The text "0" hides the scroll picture. Otherwise the picture is loaded from the path and
        ' the banner is hidden. Load reads the file at once, so a missing path throws here.
        If txtsc.Text = "0" Then
            Pic.Visible = False
        Else
            Pic.Visible = True
            banner.Visible = False

            Pic.Load(txtsc.Text)
            Pic.Top = scpos.Text
        End If
    End Sub

    Private Sub txtlg1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlg1.TextChanged
        ' The text "0" hides the first media player. Otherwise it plays from the path at the
        ' lg1pos offset and hides the banner.
        If txtlg1.Text = "0" Then
            AxWindowsMediaPlayer2.Visible = False
        Else
            AxWindowsMediaPlayer2.Visible = True
            banner.Visible = False
            AxWindowsMediaPlayer2.URL = txtlg1.Text
            AxWindowsMediaPlayer2.Left = lg1pos.Text
        End If
    End Sub

    Private Sub txtlg2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlg2.TextChanged
        ' Works like txtlg1_TextChanged for the second media player, using the lg2pos offset.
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

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Dim openFD As New OpenFileDialog
        ' Only warns while a banner is unsaved; the dialog still opens. Button13 is enabled only
        ' when nothing is pending.
        If btnComit.Enabled = True Then
            MsgBox("Please save Banner File")
        Else
            Button13.Enabled = True
        End If

        openFD = New OpenFileDialog()

        openFD.Title = "Scroll"
        openFD.InitialDirectory = "d:\channelHD\Scroll\"
        openFD.Filter = "Image Files(*.gif)|*.gif|Image Files(*.jpg)|*.jpg"


        ' Setting txtsc.Text raises txtsc_TextChanged, which loads the same file again with Load,
        ' hides the banner and sets Top. The line after it repeats that Top.
        If (openFD.ShowDialog() = DialogResult.OK) Then

            Pic.Visible = True
            Pic.ImageLocation = openFD.FileName


            txtsc.Text = openFD.FileName

            Pic.Top = scpos.Text
        End If

    End Sub



 
End Class
