' Lets the user browse, add, edit and delete rows of a table read from an Access database through
' the Jet OLE DB provider, and fills a list box from a text file. Load fills the data set ds
' through adapter da, then sets MaxRows and the current index inc, which every other handler
' reads. NavigateRecords copies row inc into the text boxes, and the navigation buttons keep inc
' between 0 and MaxRows - 1 before calling it. Add, edit and delete save through da.Update, each
' with an OleDbCommandBuilder created first. Two parallel sets of buttons and boxes work on the
' same row state.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Data.OleDb
Partial Public Class Crawlersettings
    Inherits System.Windows.Forms.Form

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each line of the text file becomes one list item; Peek returns -1 at the end of the
        ' stream, which ends the loop.
        Dim names As New IO.StreamReader("D:\channelHD\data\datapos.txt")

        While names.Peek > -1

            ListBox1.Items.Add(names.ReadLine)

        End While

        names.Close()
        ' The string "0" is converted to the integer index, and selecting index 0 expects the file
        ' to have held at least one line.
        ListBox1.SelectedIndex = "0"

        ' The Jet provider opens the .mdb file; btnCommit_Click rebuilds the same connection
        ' string.
        dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
        dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"


        'load the data from your table to a dataset
        con.ConnectionString = dbProvider & dbSource
        ' The connection is open only around Fill, so ds holds a disconnected copy that the
        ' handlers edit and later push back with da.Update.
        con.Open()
        sql = "select * from tblContacts"
        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "AddressBook")

        con.Close()

        'to count how many data you have
        MaxRows = ds.Tables("AddressBook").Rows.Count
        ' inc is the 0-based index of the shown row, and -1 means no row has been shown yet.
        inc = -1

        Label10.Text = MaxRows
        'this part is for empty data
        If MaxRows = "0" Then

            ' With no rows, only adding is possible, so the edit, delete and navigation buttons
            ' are disabled; MaxRows compared with "0" is converted to a number.
            btnAddNew1.Enabled = True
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

        Else
            ' inc is -1 at this point, so when rows exist this branch always runs, showing the
            ' first row with Label9 reading 1.
            If inc <> 0 Then

                inc = 0
                NavigateRecords()
                Label9.Text = (inc + 1)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Copies row inc into the text boxes by column position, columns 1 to 20 except 9, so columns
    ''' 0 and 9 are never shown. Callers must set inc within 0 to MaxRows - 1 first; with MaxRows 0
    ''' only the message appears.
    ''' </summary>
    Private Sub NavigateRecords()


        If MaxRows = "0" Then
            MsgBox("No More Rows")
        Else

            'binding data in the textboxes
            txtbn.Text = ds.Tables("AddressBook").Rows(inc).Item(1) & ""
            ' A null field is shown as empty text.
            bnpos.Text = ds.Tables("AddressBook").Rows(inc).Item(2) & ""
            txtcn.Text = ds.Tables("AddressBook").Rows(inc).Item(3) & ""
            cnpos.Text = ds.Tables("AddressBook").Rows(inc).Item(4) & ""
            txtsc.Text = ds.Tables("AddressBook").Rows(inc).Item(5) & ""
            scpos.Text = ds.Tables("AddressBook").Rows(inc).Item(6) & ""
            txtlg1.Text = ds.Tables("AddressBook").Rows(inc).Item(7) & ""
            lg1pos.Text = ds.Tables("AddressBook").Rows(inc).Item(8) & ""
            txtlg2.Text = ds.Tables("AddressBook").Rows(inc).Item(10) & ""
            lg2pos.Text = ds.Tables("AddressBook").Rows(inc).Item(11) & ""
            txtcsw.Text = ds.Tables("AddressBook").Rows(inc).Item(12) & ""
            txtcsh.Text = ds.Tables("AddressBook").Rows(inc).Item(13) & ""
            txtcsa.Text = ds.Tables("AddressBook").Rows(inc).Item(14) & ""
            speed.Text = ds.Tables("AddressBook").Rows(inc).Item(15) & ""
            bnpos1.Text = ds.Tables("AddressBook").Rows(inc).Item(16) & ""
            autopos.Text = ds.Tables("AddressBook").Rows(inc).Item(17) & ""
            bit.Text = ds.Tables("AddressBook").Rows(inc).Item(18) & ""
            txtmstyle.Text = ds.Tables("AddressBook").Rows(inc).Item(19) & ""
            txttrans.Text = ds.Tables("AddressBook").Rows(inc).Item(20) & ""

        End If

    End Sub

    ''' <summary>
    ''' Next record, with Label9 showing the 1-based position: with MaxRows 5 and inc 3 it moves to
    ''' inc 4 and Label9 shows 5, while at inc 4 it shows the message instead.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        If inc <> MaxRows - 1 Then

            inc = inc + 1
            NavigateRecords()
            Label9.Text = (inc + 1)

        Else

            MsgBox("No More Rows")

        End If

    End Sub

    ''' <summary>
    ''' Previous record, which stops at index 0.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If inc > 0 Then

            inc = inc - 1
            NavigateRecords()

            Label9.Text = (inc + 1)

        Else

            MsgBox("First Record")

        End If

    End Sub

    ''' <summary>
    ''' Jumps to the last row, index MaxRows - 1, and does nothing if that row is already shown.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        If inc <> MaxRows - 1 Then
            inc = MaxRows - 1
            NavigateRecords()
            Label9.Text = (inc + 1)
        End If

    End Sub

    ''' <summary>
    ''' Jumps to the first row, and does nothing if that row is already shown.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If inc <> 0 Then
            inc = 0
            NavigateRecords()
            Label9.Text = (inc + 1)
        End If

    End Sub

    ''' <summary>
    ''' Starts an add by showing the last record, then leaves only Commit enabled until Commit or
    ''' Cancel runs. Both boxes get 0 as a starting value, and clicking either box clears it.
    ''' </summary>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew2.Click

        If inc <> MaxRows - 1 Then
            inc = MaxRows - 1
            NavigateRecords()

        End If

        btnCommit2.Enabled = True
        btnAddNew2.Enabled = False
        btnUpdate2.Enabled = False
        btnDelete2.Enabled = False


        txtbn1.Text = 0
        txtcn2.Text = 0

    End Sub

    ''' <summary>
    ''' Inserts a row built from the two boxes plus the fields of the record on screen, then reloads
    ''' the table. Both branches do the same work, but the second needs inc other than -1, so with
    ''' rows present nothing is saved before a row has been shown.
    ''' </summary>
    Private Sub btnCommit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCommit2.Click

        If MaxRows = "0" Then

            'save new data,display messages after saving and reconnect the database
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            ' The command builder above supplies the INSERT that da.Update runs, so it has to
            ' exist before that call. The two boxes fill FirstName and Address1, and the shown
            ' record's fields the other columns.
            Dim dr As DataRow = ds.Tables("AddressBook").NewRow
            dr("FirstName") = txtbn1.Text
            dr("Surname") = bnpos.Text
            dr("Address1") = txtcn2.Text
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

            MsgBox("New Record added to the Database")


            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"

            con.ConnectionString = dbProvider & dbSource
            ' Close on a connection that is already closed does nothing, so the button reset after
            ' it runs either way.
            con.Close()

            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            'reconnect to the database and count the rows again for the addition of each data
            dbProvider = "PROVIDER=Microsoft.jet.OLEDB.4.0;"
            dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"

            con.ConnectionString = dbProvider & dbSource
            con.Open()

            ' Clearing before Fill keeps the refill from appending to the old rows, and the reload
            ' brings in values the database assigned to the new row. Fill leaves con open because
            ' it was opened first, so Close follows.
            ds.Tables("AddressBook").Clear()
            da.Fill(ds, "AddressBook")
            MaxRows = ds.Tables("AddressBook").Rows.Count
            ' inc now points at the new row, which is last after the refill. The text boxes are
            ' not refreshed here, and the count goes to Label2 rather than Label10.
            inc = MaxRows - 1

            Label2.Text = MaxRows
            con.Close()

        Else
            If inc <> -1 Then

                'save new data,display messages after saving and reconnect the database
                Dim cb As New OleDb.OleDbCommandBuilder(da)
                Dim dr As DataRow = ds.Tables("AddressBook").NewRow
                dr("FirstName") = txtbn1.Text
                dr("Surname") = bnpos.Text
                dr("Address1") = txtcn2.Text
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

                MsgBox("New Record added to the Database")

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

                Label2.Text = MaxRows
                con.Close()

            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes only the two boxes back, into columns 1 and 3 of the current row. The guard rejects
    ''' inc -1, when nothing is shown, and any index past the end.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate2.Click
        If inc < 0 OrElse inc >= MaxRows Then
            MsgBox("No More Rows")
            Exit Sub
        End If
        'update the data to the database
        Dim cb As New OleDb.OleDbCommandBuilder(da)
        ds.Tables("AddressBook").Rows(inc).Item(1) = txtbn1.Text
        ds.Tables("AddressBook").Rows(inc).Item(3) = txtcn2.Text
        da.Update(ds, "AddressBook")
        MsgBox("Data updated")

    End Sub

    ''' <summary>
    ''' Leaves add mode without saving and shows the first row; Label9 is left unchanged.
    ''' </summary>
    Private Sub cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel.Click

        btnCommit2.Enabled = False
        btnAddNew2.Enabled = True
        btnUpdate2.Enabled = True
        btnDelete2.Enabled = True

        inc = 0
        NavigateRecords()

    End Sub

    ''' <summary>
    ''' Asks before deleting, and a No answer leaves everything as it was.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete2.Click

        Dim cb As New OleDb.OleDbCommandBuilder(da)

        If MessageBox.Show("Do you really want to Delete this Record?", "Delete", _
MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then Exit Sub

        If MaxRows = "0" Then

            MsgBox("No More Rows")

        Else

            'delete the records
            ds.Tables("AddressBook").Rows(inc).Delete()
            ' MaxRows is kept in step by hand rather than recounted. Update sends the DELETE and
            ' then drops the row from the table, so index 0 is afterwards the first remaining row;
            ' if none remain, NavigateRecords shows its message.
            MaxRows = MaxRows - 1
            inc = 0
            da.Update(ds, "AddressBook")
            NavigateRecords()

        End If

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Refreshes the count label from MaxRows, which the add and delete handlers change.
        Label10.Text = MaxRows

    End Sub

    Private Sub txtbn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbn1.Click
        ' Clears the box on click so that the 0 placed there by adding is typed over.
        txtbn1.Clear()
    End Sub

    Private Sub txtbn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbn1.TextChanged

    End Sub

    Private Sub txtcn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcn2.Click
        ' Same as the first box: clearing on click replaces the 0 placeholder.
        txtcn2.Clear()
    End Sub

    Private Sub txtcn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcn2.TextChanged

    End Sub


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Same as Button3, for the second set of navigation buttons: moves back one row and stops at
    ''' index 0.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        If inc > 0 Then

            inc = inc - 1
            NavigateRecords()
            Label9.Text = (inc + 1)

        Else

            MsgBox("First Record")

        End If

    End Sub

    ''' <summary>
    ''' Same as Button4: moves forward one row and stops at MaxRows - 1.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        If inc <> MaxRows - 1 Then

            inc = inc + 1
            NavigateRecords()
            Label9.Text = (inc + 1)

        Else

            MsgBox("No More Rows")

        End If

    End Sub

    ''' <summary>
    ''' Same as Button5: jumps to the last row.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        If inc <> MaxRows - 1 Then

            inc = MaxRows - 1
            NavigateRecords()
            Label9.Text = (inc + 1)

        End If

    End Sub

    ''' <summary>
    ''' Goes to the first row when rows exist; when the table is empty it shows the message.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        If MaxRows = "0" Then
            MsgBox("No file")
            If inc < MaxRows - 1 Then

                inc = inc + 1
                NavigateRecords()
                Label9.Text = (inc + 1)

            End If
        Else

            If inc <> 0 Then
                inc = 0
                NavigateRecords()
                Label9.Text = (inc + 1)
            End If
        End If

    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Writes every shown field back to the current row at the same positions NavigateRecords
    ''' reads, again skipping column 9, then saves.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Dim cb As New OleDb.OleDbCommandBuilder(da)

        'update the data to the database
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
        ds.Tables("AddressBook").Rows(inc).Item(19) = txtmstyle.Text
        ds.Tables("AddressBook").Rows(inc).Item(20) = txttrans.Text

        da.Update(ds, "AddressBook")
        MsgBox("Data updated")
        ' Returns the form from edit view to browse view by hiding the tab control and update
        ' button and re-enabling the buttons that an empty load disables.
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
    ''' Works like btnDelete_Click, but then moves to the second row when one exists.
    ''' </summary>
    Private Sub btnDelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Dim cb As New OleDb.OleDbCommandBuilder(da)

        If MessageBox.Show("Do you really want to Delete this Record?", "Delete", _
MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then Exit Sub

        If MaxRows = "0" Then

            MsgBox("No More Rows")

        Else

            ds.Tables("AddressBook").Rows(inc).Delete()
            MaxRows = MaxRows - 1
            inc = 0
            da.Update(ds, "AddressBook")
            NavigateRecords()
            Label10.Text = MaxRows
            ' With 5 rows, deleting gives MaxRows 4 and inc 0; since 0 < 3, inc becomes 1 and
            ' Label9 shows 2. With one row left, 0 < 0 fails and Label9 shows 1.
            If inc < MaxRows - 1 Then

                inc = inc + 1
                NavigateRecords()
                Label9.Text = (inc + 1)

            Else
                Label9.Text = (inc + 1)
            End If
        End If

    End Sub

End Class
