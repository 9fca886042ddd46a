' Lets the user lay out a screen made of a banner movie, a company-name movie and a scrolling
' image, sizing and placing each with sliders and text boxes, and stores every layout as a new row
' in the AddressBook table through the shared adapter da and dataset ds. Sliders write their value
' into text boxes, and those text boxes' TextChanged handlers move the preview controls and push
' the value into other sliders, so a single drag can run through several handlers in a row. Three
' save handlers (btnComit_Click, Button13_Click and Button15_Click_2) each insert a row, refill
' the table, reset MaxRows and inc, and put the buttons back into browsing state. While btnComit
' is enabled, a banner has been chosen but not saved, and btnCN_Click and Button6_Click_1 check
' that state before going on.
Option Explicit On

Imports System.Data
Imports System.Data.OleDb

Partial Public Class Crawlersettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the current layout as a new row. The insert runs when MaxRows is zero, meaning the
    ''' table was empty, or when inc is not -1. When rows exist and inc is -1, nothing is written,
    ''' though Picbn is still shown.
    ''' </summary>
    Private Sub btnComit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComit.Click
        Picbn.Visible = True
        ' MaxRows is compared with the string "0", and VB converts between the two, so this branch
        ' is taken when the count read last was zero.
        If MaxRows = "0" Then
            ' The command builder attaches to da and generates the INSERT that da.Update needs
            ' from the adapter's select command. It must exist before Update runs, even though
            ' savedata is not read again.
            Dim savedata As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)
            Dim newRow As DataRow
            ' Column names do not describe their contents. FirstName holds the banner movie path
            ' and Surname the banner height. Address1 and Address2 hold the company-name movie and
            ' its top, Address3 and Postcode the scroll image path and its top, and ex3 to ex5 the
            ' width, height and left offset. Anything reading these rows depends on this mapping.
            newRow = ds.Tables("AddressBook").NewRow
            newRow.Item("FirstName") = txtbn.Text
            newRow.Item("Surname") = bnpos.Text
            newRow.Item("Address1") = txtcn.Text
            newRow.Item("Address2") = cnpos.Text
            newRow.Item("Address3") = txtsc.Text
            newRow.Item("Postcode") = scpos.Text
            newRow.Item("Phone") = txtlg1.Text
            newRow.Item("Email") = lg1pos.Text
            newRow.Item("ex1") = txtlg2.Text
            newRow.Item("ex2") = lg2pos.Text
            newRow.Item("ex3") = txtcsw.Text
            newRow.Item("ex4") = txtcsh.Text
            newRow.Item("ex5") = txtcsa.Text
            newRow.Item("ex6") = speed.Text
            newRow.Item("ex7") = bnpos1.Text
            newRow.Item("ex8") = autopos.Text
            newRow.Item("ex9") = bit.Text
            newRow.Item("ex10") = txtmstyle.Text
            newRow.Item("ex11") = txttrans.Text

            ' Rows.Add puts the row in Added state, and Update sends only changed rows, so just
            ' this new row is inserted.
            ds.Tables("AddressBook").Rows.Add(newRow)
            da.Update(ds, "AddressBook") 'Update Data Adapter.
            MsgBox("New File added Succesfully")


            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()

            ' With a saved row now present, the second set of record buttons is enabled and its
            ' commit button is turned off.
            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()
            ' The table is cleared before Fill so the reload does not append a second copy of rows
            ' already held. Fill then reads back every row from the database.
            ds.Tables("AddressBook").Clear()
            da.Fill(ds, "AddressBook")
            ' The count comes from the table as read again, which includes the row just added with
            ' its key.
            MaxRows = ds.Tables("AddressBook").Rows.Count
            ' inc is set to the last row read. For example, with 3 rows before saving, the refill
            ' gives 4 rows, so MaxRows becomes 4, inc becomes 3 and both labels show 4.
            inc = MaxRows - 1
            Label10.Text = (MaxRows)
            Label9.Text = (MaxRows)
            con.Close()
            ' After saving, editing is closed: commit, update, edit and delete are turned off, the
            ' navigation buttons are turned on, and the layout tab control is hidden.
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
            Dim savedata As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)
            Dim newRow As DataRow
            newRow = ds.Tables("AddressBook").NewRow
            newRow.Item("FirstName") = txtbn.Text
            newRow.Item("Surname") = bnpos.Text
            newRow.Item("Address1") = txtcn.Text
            newRow.Item("Address2") = cnpos.Text
            newRow.Item("Address3") = txtsc.Text
            newRow.Item("Postcode") = scpos.Text
            newRow.Item("Phone") = txtlg1.Text
            newRow.Item("Email") = lg1pos.Text
            newRow.Item("ex1") = txtlg2.Text
            newRow.Item("ex2") = lg2pos.Text
            newRow.Item("ex3") = txtcsw.Text
            newRow.Item("ex4") = txtcsh.Text
            newRow.Item("ex5") = txtcsa.Text
            newRow.Item("ex6") = speed.Text
            newRow.Item("ex7") = bnpos1.Text
            newRow.Item("ex8") = autopos.Text
            newRow.Item("ex9") = bit.Text
            newRow.Item("ex10") = txtmstyle.Text
            newRow.Item("ex11") = txttrans.Text

            ds.Tables("AddressBook").Rows.Add(newRow)
            da.Update(ds, "AddressBook") 'Update Data Adapter.
            MsgBox("New File added Succesfully")


            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()

            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()
            ds.Tables("AddressBook").Clear()
            da.Fill(ds, "AddressBook")
            MaxRows = ds.Tables("AddressBook").Rows.Count
            inc = MaxRows - 1
            Label10.Text = (MaxRows)
            Label9.Text = (MaxRows)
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

    Private Sub txtbn_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbn.TextChanged
        ' A txtbn value of "0" means no banner; any other text is treated as the movie path to
        ' play.
        If txtbn.Text = "0" Then
            banner.Visible = False
        Else
            banner.Visible = True
            banner.Movie = txtbn.Text
            ' Top is pinned to the top edge; Left comes from a text box through implicit conversion.
            ' Empty or non-numeric text throws InvalidCastException here.
            banner.Top = 0

            banner.Left = bnpos1.Text
        End If
    End Sub

    Private Sub btnBN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBN.Click
        ' As in Crawlsettings1, an enabled btnComit marks a banner chosen but not saved; the
        ' banner itself is picked on Lsizebnset, whose Confirm writes txtbn.
        Picbn.Visible = False
        btnComit.Enabled = True
        Lsizebnset.Show()
    End Sub

    ''' <summary>
    ''' Starts Timer5 and locks the record buttons. Button18, Button19 and btnComit are left as they
    ''' were.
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
    ''' The + here is numeric, because VB converts the string operand to a number when the other
    ''' operand is an integer. A slider value of 20 gives 140 + 20 = 160, not "14020", and that
    ''' becomes the banner height.
    ''' </summary>
    Private Sub TrackBar5_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar5.Scroll
        Label14.Text = 140 + TrackBar5.Value.ToString
        ' Writing bnpos and txtcsh raises their TextChanged handlers, which resize banner and
        ' PictureBox9 before the line below sets the height once more.
        bnpos.Text = Label14.Text
        txtcsh.Text = Label14.Text
        banner.Top = 0
        banner.Height = bnpos.Text
    End Sub

    ''' <summary>
    ''' When the table is empty, leaves only btnAddNew1 usable and shows 0 in Label9.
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
    ''' Does the same save as btnComit_Click, and also shows Piccn, enables btnCN and finally
    ''' disables Button13 itself. Button6_Click_1 turns Button13 back on once the banner has been
    ''' saved.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Piccn.Visible = True
        btnCN.Enabled = True
        If MaxRows = "0" Then
            Dim savedata As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)
            Dim newRow As DataRow
            newRow = ds.Tables("AddressBook").NewRow
            newRow.Item("FirstName") = txtbn.Text
            newRow.Item("Surname") = bnpos.Text
            newRow.Item("Address1") = txtcn.Text
            newRow.Item("Address2") = cnpos.Text
            newRow.Item("Address3") = txtsc.Text
            newRow.Item("Postcode") = scpos.Text
            newRow.Item("Phone") = txtlg1.Text
            newRow.Item("Email") = lg1pos.Text
            newRow.Item("ex1") = txtlg2.Text
            newRow.Item("ex2") = lg2pos.Text
            newRow.Item("ex3") = txtcsw.Text
            newRow.Item("ex4") = txtcsh.Text
            newRow.Item("ex5") = txtcsa.Text
            newRow.Item("ex6") = speed.Text
            newRow.Item("ex7") = bnpos1.Text
            newRow.Item("ex8") = autopos.Text
            newRow.Item("ex9") = bit.Text
            newRow.Item("ex10") = txtmstyle.Text

            newRow.Item("ex11") = txttrans.Text

            ds.Tables("AddressBook").Rows.Add(newRow)
            da.Update(ds, "AddressBook") 'Update Data Adapter.
            MsgBox("New File added Succesfully")


            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()

            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
            con.ConnectionString = dbProvider & dbSource

            con.Open()
            ds.Tables("AddressBook").Clear()
            da.Fill(ds, "AddressBook")
            MaxRows = ds.Tables("AddressBook").Rows.Count
            inc = MaxRows - 1
            Label10.Text = (MaxRows)
            Label9.Text = (MaxRows)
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
            Dim savedata As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)
            Dim newRow As DataRow
            newRow = ds.Tables("AddressBook").NewRow
            newRow.Item("FirstName") = txtbn.Text
            newRow.Item("Surname") = bnpos.Text
            newRow.Item("Address1") = txtcn.Text
            newRow.Item("Address2") = cnpos.Text
            newRow.Item("Address3") = txtsc.Text
            newRow.Item("Postcode") = scpos.Text
            newRow.Item("Phone") = txtlg1.Text
            newRow.Item("Email") = lg1pos.Text
            newRow.Item("ex1") = txtlg2.Text
            newRow.Item("ex2") = lg2pos.Text
            newRow.Item("ex3") = txtcsw.Text
            newRow.Item("ex4") = txtcsh.Text
            newRow.Item("ex5") = txtcsa.Text
            newRow.Item("ex6") = speed.Text
            newRow.Item("ex7") = bnpos1.Text
            newRow.Item("ex8") = autopos.Text
            newRow.Item("ex9") = bit.Text

            newRow.Item("ex10") = txtmstyle.Text

            newRow.Item("ex11") = txttrans.Text
            ds.Tables("AddressBook").Rows.Add(newRow)
            da.Update(ds, "AddressBook") 'Update Data Adapter.
            MsgBox("New File added Succesfully")


            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()

            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
            con.ConnectionString = dbProvider & dbSource

            con.Open()
            ds.Tables("AddressBook").Clear()
            da.Fill(ds, "AddressBook")
            MaxRows = ds.Tables("AddressBook").Rows.Count
            inc = MaxRows - 1
            Label10.Text = (MaxRows)
            Label9.Text = (MaxRows)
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
    ''' An enabled btnComit means a chosen banner is still unsaved, so the company-name step is
    ''' refused until it is saved. Otherwise the Piccn marker is hidden and this button turns itself
    ''' off.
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
    ''' Setting txtcsw also raises txtcsw_TextChanged, which applies the same width a second time.
    ''' </summary>
    Private Sub TrackBar12_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar12.Scroll
        txtcsw.Text = TrackBar12.Value.ToString
        Label50.Text = TrackBar12.Value.ToString
        PictureBox9.Width = txtcsw.Text
        banner.Width = txtcsw.Text
    End Sub

    ''' <summary>
    ''' Both branches give compname.Top the slider value. Writing cnpos also raises
    ''' cnpos_TextChanged, which sets TrackBar8 to the value it already has.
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
    ''' bnpos receives the same height, so bnpos_TextChanged_1 also resizes banner and updates
    ''' Label14.
    ''' </summary>
    Private Sub TrackBar14_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar14.Scroll
        txtcsh.Text = TrackBar14.Value.ToString
        Label55.Text = TrackBar14.Value.ToString
        bnpos.Text = txtcsh.Text
        PictureBox9.Height = txtcsh.Text
    End Sub

    ''' <summary>
    ''' The left offset spreads to other controls: txtcsa_TextChanged sets TrackBar15, and
    ''' bnpos1_TextChanged sets TrackBar1 and writes the same value into txtcsa again.
    ''' </summary>
    Private Sub TrackBar15_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar15.Scroll
        txtcsa.Text = TrackBar15.Value.ToString
        Label59.Text = TrackBar15.Value.ToString
        PictureBox9.Left = txtcsa.Text
        banner.Left = txtcsa.Text
        bnpos1.Text = txtcsa.Text
    End Sub

    ''' <summary>
    ''' Empty or non-numeric text throws InvalidCastException in the implicit conversion; unlike
    ''' txtcsa_TextChanged, this handler has no empty-text check.
    ''' </summary>
    Private Sub txtcsh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcsh.TextChanged
        PictureBox9.Height = txtcsh.Text

        banner.Height = txtcsh.Text
    End Sub

    Private Sub banner_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles banner.Enter

    End Sub

    Private Sub bnpos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' PictureBox9 copies banner.Height after it is set, rather than the text, so both end with the
    ''' height the banner actually took.
    ''' </summary>
    Private Sub bnpos_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnpos.TextChanged
        banner.Height = bnpos.Text
        PictureBox9.Height = banner.Height
        Label14.Text = bnpos.Text
        banner.Top = 0

    End Sub

    Private Sub txtcsa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcsa.TextChanged
        ' Empty text is skipped, since converting it to a number would throw.
        If txtcsa.Text = "" Then Exit Sub
        ' Assigning TrackBar.Value outside the slider's Minimum to Maximum range throws
        ' ArgumentOutOfRangeException, so values typed or loaded here must lie within TrackBar15's
        ' range.
        TrackBar15.Value = txtcsa.Text
        PictureBox9.Left = txtcsa.Text
        banner.Left = txtcsa.Text
    End Sub

    Private Sub txtcsw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcsw.TextChanged
        PictureBox9.Width = txtcsw.Text

        banner.Width = txtcsw.Text
    End Sub

    ''' <summary>
    ''' Keeps TrackBar1, and through txtcsa also TrackBar15, in step with the banner's left offset.
    ''' Empty text throws in the conversion, since there is no check here.
    ''' </summary>
    Private Sub bnpos1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnpos1.TextChanged
        TrackBar1.Value = bnpos1.Text
        banner.Left = bnpos1.Text
        txtcsa.Text = bnpos1.Text
    End Sub

    ''' <summary>
    ''' Writing bnpos1 raises bnpos1_TextChanged, which also updates txtcsa, so TrackBar15 follows
    ''' this slider too.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        bnpos1.Text = TrackBar1.Value.ToString
        Label4.Text = TrackBar1.Value.ToString
        banner.Left = bnpos1.Text
        PictureBox9.Left = bnpos1.Text
    End Sub

    ''' <summary>
    ''' A value of "0" hides the company-name movie. Any other text is played at a fixed 1024 by 70
    ''' size at the top given by cnpos, and banner is hidden.
    ''' </summary>
    Private Sub txtcn_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcn.TextChanged

        If txtcn.Text = "0" Then
            compname.Visible = False
        Else
            compname.Visible = True
            banner.Visible = False

            compname.Movie = txtcn.Text
            compname.Width = 1024
            compname.Height = 70

            compname.Top = cnpos.Text

        End If
    End Sub

    ''' <summary>
    ''' A value of "0" hides the scroll image. Otherwise Pic.Load reads the file at that path at
    ''' once, throwing if it cannot be loaded, and banner is hidden.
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

    Private Sub txtlg1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlg1.TextChanged

    End Sub

    Private Sub txtlg2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlg2.TextChanged

    End Sub

    Private Sub txtcname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The warning about an unsaved banner does not stop the dialog; it only decides whether
    ''' Button13 gets enabled.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim openfile As New OpenFileDialog
        If btnComit.Enabled = True Then
            MsgBox("Please save Banner File")
        Else
            Button13.Enabled = True
        End If
        ' A second dialog replaces the one created on the declaration line, and only .gif files
        ' are offered.
        openfile = New OpenFileDialog
        openfile.Title = "Scroll"
        openfile.InitialDirectory = "d:\channelHD\Scroll\"
        openfile.Filter = "Image Files(*.gif)|*.gif"
        If openfile.ShowDialog = Windows.Forms.DialogResult.OK Then
            Pic.Visible = True
            Pic.ImageLocation = openfile.FileName
            ' Writing txtsc raises txtsc_TextChanged, which loads the same file again through
            ' Pic.Load and hides banner.
            txtsc.Text = openfile.FileName
            Pic.Top = scpos.Text
        End If

    End Sub

    ''' <summary>
    ''' Chooses a .swf company-name movie. Writing txtcn raises txtcn_TextChanged_1, which applies
    ''' the same size and top again and hides banner.
    ''' </summary>
    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim openfile As New OpenFileDialog
        openfile = New OpenFileDialog
        openfile.Title = "Company Name"
        openfile.InitialDirectory = "D:\channelHD\Company Name"
        openfile.Filter = "Image Files(*.swf)|*.swf"
        If openfile.ShowDialog = Windows.Forms.DialogResult.OK Then

            compname.Visible = True
            compname.Width = 1024
            compname.Height = 70

            compname.Movie = openfile.FileName
            txtcn.Text = openfile.FileName
            compname.Top = cnpos.Text
        End If
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click

    End Sub

    ''' <summary>
    ''' Both branches give Pic.Top the slider value. Writing scpos raises scpos_TextChanged, which
    ''' sets TrackBar4 to that same value.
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

    ''' <summary>
    ''' scpos must hold a number inside TrackBar4's range, or the Value assignment throws.
    ''' </summary>
    Private Sub scpos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scpos.TextChanged
        TrackBar4.Value = scpos.Text
        Pic.Top = scpos.Text

    End Sub

    Private Sub Button15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Only the slider follows lg1pos; no preview control moves here.
    ''' </summary>
    Private Sub lg1pos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lg1pos.TextChanged
        TrackBar6.Value = lg1pos.Text

    End Sub

    ''' <summary>
    ''' Values loaded into cnpos are also pushed into TrackBar8, so they must lie within its range.
    ''' </summary>
    Private Sub cnpos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cnpos.TextChanged
        TrackBar8.Value = cnpos.Text
        compname.Top = cnpos.Text
    End Sub

    ''' <summary>
    ''' As with lg1pos_TextChanged, only TrackBar10 follows the value.
    ''' </summary>
    Private Sub lg2pos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lg2pos.TextChanged
        TrackBar10.Value = lg2pos.Text

    End Sub



    ''' <summary>
    ''' A third copy of the save. Unlike btnComit_Click and Button13_Click, it leaves Picbn,
    ''' Button13 and TabControl1 as they are.
    ''' </summary>
    Private Sub Button15_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        If MaxRows = "0" Then
            Dim savedata As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)
            Dim newRow As DataRow
            newRow = ds.Tables("AddressBook").NewRow
            newRow.Item("FirstName") = txtbn.Text
            newRow.Item("Surname") = bnpos.Text
            newRow.Item("Address1") = txtcn.Text
            newRow.Item("Address2") = cnpos.Text
            newRow.Item("Address3") = txtsc.Text
            newRow.Item("Postcode") = scpos.Text
            newRow.Item("Phone") = txtlg1.Text
            newRow.Item("Email") = lg1pos.Text
            newRow.Item("ex1") = txtlg2.Text
            newRow.Item("ex2") = lg2pos.Text
            newRow.Item("ex3") = txtcsw.Text
            newRow.Item("ex4") = txtcsh.Text
            newRow.Item("ex5") = txtcsa.Text
            newRow.Item("ex6") = speed.Text
            newRow.Item("ex7") = bnpos1.Text
            newRow.Item("ex8") = autopos.Text
            newRow.Item("ex9") = bit.Text
            newRow.Item("ex10") = txtmstyle.Text
            newRow.Item("ex11") = txttrans.Text
            ds.Tables("AddressBook").Rows.Add(newRow)
            da.Update(ds, "AddressBook") 'Update Data Adapter.
            MsgBox("New File added Succesfully")



            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()

            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
            con.ConnectionString = dbProvider & dbSource

            con.Open()
            ds.Tables("AddressBook").Clear()
            da.Fill(ds, "AddressBook")
            MaxRows = ds.Tables("AddressBook").Rows.Count
            inc = MaxRows - 1
            Label10.Text = (MaxRows)
            Label9.Text = (MaxRows)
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
            Dim savedata As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)
            Dim newRow As DataRow
            newRow = ds.Tables("AddressBook").NewRow
            newRow.Item("FirstName") = txtbn.Text
            newRow.Item("Surname") = bnpos.Text
            newRow.Item("Address1") = txtcn.Text
            newRow.Item("Address2") = cnpos.Text
            newRow.Item("Address3") = txtsc.Text
            newRow.Item("Postcode") = scpos.Text
            newRow.Item("Phone") = txtlg1.Text
            newRow.Item("Email") = lg1pos.Text
            newRow.Item("ex1") = txtlg2.Text
            newRow.Item("ex2") = lg2pos.Text
            newRow.Item("ex3") = txtcsw.Text
            newRow.Item("ex4") = txtcsh.Text
            newRow.Item("ex5") = txtcsa.Text
            newRow.Item("ex6") = speed.Text
            newRow.Item("ex7") = bnpos1.Text
            newRow.Item("ex8") = autopos.Text
            newRow.Item("ex9") = bit.Text
            newRow.Item("ex10") = txtmstyle.Text

            newRow.Item("ex11") = txttrans.Text
            ds.Tables("AddressBook").Rows.Add(newRow)
            da.Update(ds, "AddressBook") 'Update Data Adapter.
            MsgBox("New File added Succesfully")


            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()

            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
            con.ConnectionString = dbProvider & dbSource

            con.Open()
            ds.Tables("AddressBook").Clear()
            da.Fill(ds, "AddressBook")
            MaxRows = ds.Tables("AddressBook").Rows.Count
            inc = MaxRows - 1
            Label10.Text = (MaxRows)
            Label9.Text = (MaxRows)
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
    ''' Opens the layout editor: TabControl1 is shown, btnedit is hidden rather than disabled, the
    ''' record and navigation buttons are turned off, speed and bit are enabled, and btnUpdate is
    ''' made visible.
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
        Button15.Enabled = False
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
End Class
