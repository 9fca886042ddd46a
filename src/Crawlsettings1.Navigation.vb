' Edits the rows of a table in an Access database through a form that shows one row at a time. On
' load, the form fills three list boxes from text files, reads the whole table into the shared
' dataset ds through the adapter da, and shows the first row. The shared index inc and the count
' MaxRows drive the navigation and edit handlers: each handler moves inc, then NavigateRecords
' copies that row into the text boxes. Commit, update and delete create a command builder on da,
' then write through da.Update.
Imports System.IO
Imports System.Data.OleDb
Partial Public Class Crawlsettings1
    Inherits System.Windows.Forms.Form

    Private Sub Form5_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each line of the file becomes one item of ListBox1; Peek returns -1 at the end of the
        ' stream, so an empty file leaves the list empty.
        Dim pathdisp3 As New StreamReader("D:\channelHD\data\datapos.txt")
        While (pathdisp3.Peek() > -1)
            ListBox1.Items.Add(pathdisp3.ReadLine())
        End While

        pathdisp3.Close()
        ' The connection string joins the ACE OLE DB provider with the .mdb path; commit rebuilds
        ' the same two parts before each reopen.
        dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
        dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
        con.ConnectionString = dbProvider & dbSource
        con.Open()

        sql = "select * from tblContacts"

        da = New OleDb.OleDbDataAdapter(sql, con)

        ' Fill loads every row of the select into the table named AddressBook inside ds. The
        ' connection is closed straight after, and later fills reopen it.
        da.Fill(ds, "AddressBook")
        con.Close()
        MaxRows = ds.Tables("AddressBook").Rows.Count
        ' inc is the zero-based position of the shown row; -1 means no row is shown, and it stays
        ' -1 when the table is empty.
        inc = -1


        Label10.Text = MaxRows
        ' With no rows, the navigation and edit buttons are disabled so nothing indexes into an
        ' empty table.
        If MaxRows = "0" Then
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
            ' inc was just set to -1, so this always moves to row 0 and shows it; Label9 displays
            ' the one-based position, for example 1.
            If inc <> 0 Then
                inc = 0
                NavigateRecords()
                Label9.Text = inc + 1

            End If

        End If

        Dim pathads As New StreamReader("D:\channelHD\crawlpos\crawlposL1.txt")

        While (pathads.Peek() > -1)
            ListBox2.Items.Add(pathads.ReadLine())
        End While
        pathads.Close()
        ' Selecting index 0 requires the file to hold at least one line; on an empty list this
        ' assignment throws.
        ListBox2.SelectedIndex = "0"


        Dim pathdad As New StreamReader("D:\channelHD\crawlpos\crawlposT1.txt")

        While (pathdad.Peek() > -1)
            ListBox3.Items.Add(pathdad.ReadLine())
        End While
        pathdad.Close()
        ListBox3.SelectedIndex = "0"

    End Sub
    ''' <summary>
    ''' Copies the row at inc into the text boxes by column position, so the column order returned
    ''' by select * matters: columns 1 to 8 fill the first eight boxes, column 9 is not shown, and
    ''' columns 10 to 20 fill the rest. Callers must keep inc between 0 and MaxRows - 1; with zero
    ''' rows it only shows a message.
    ''' </summary>
    Private Sub NavigateRecords()


        If MaxRows = "0" Then
            MsgBox("No More Rows")
        Else
            txtbn.Text = ds.Tables("AddressBook").Rows(inc).Item(1).ToString()
            bnpos.Text = ds.Tables("AddressBook").Rows(inc).Item(2).ToString()

            txtcn.Text = ds.Tables("AddressBook").Rows(inc).Item(3).ToString()
            cnpos.Text = ds.Tables("AddressBook").Rows(inc).Item(4).ToString()

            txtsc.Text = ds.Tables("AddressBook").Rows(inc).Item(5).ToString()
            scpos.Text = ds.Tables("AddressBook").Rows(inc).Item(6).ToString()

            txtlg1.Text = ds.Tables("AddressBook").Rows(inc).Item(7).ToString()
            lg1pos.Text = ds.Tables("AddressBook").Rows(inc).Item(8).ToString()

            txtlg2.Text = ds.Tables("AddressBook").Rows(inc).Item(10).ToString()
            lg2pos.Text = ds.Tables("AddressBook").Rows(inc).Item(11).ToString()

            txtcsw.Text = ds.Tables("AddressBook").Rows(inc).Item(12).ToString()
            txtcsh.Text = ds.Tables("AddressBook").Rows(inc).Item(13).ToString()
            txtcsa.Text = ds.Tables("AddressBook").Rows(inc).Item(14).ToString()
            speed.Text = ds.Tables("AddressBook").Rows(inc).Item(15).ToString()
            bnpos1.Text = ds.Tables("AddressBook").Rows(inc).Item(16).ToString()
            autopos.Text = ds.Tables("AddressBook").Rows(inc).Item(17).ToString()
            bit.Text = ds.Tables("AddressBook").Rows(inc).Item(18).ToString()
            txtmstyle.Text = ds.Tables("AddressBook").Rows(inc).Item(19).ToString()
            txttrans.Text = ds.Tables("AddressBook").Rows(inc).Item(20).ToString()
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Next record: with MaxRows 5 and inc 2, inc becomes 3 and Label9 shows 4; at inc 4 it
        ' reports the end instead.
        If inc <> MaxRows - 1 Then

            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1
        Else
            MsgBox("No More Rows")
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Previous record stops at row 0, so this button never takes inc below zero.
        If inc > 0 Then
            inc = inc - 1
            NavigateRecords()
            Label9.Text = inc + 1
        Else
            MsgBox("First Record")
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' Last record: with 5 rows, inc becomes 4; nothing happens if that row is already shown.
        If inc <> MaxRows - 1 Then
            inc = MaxRows - 1
            NavigateRecords()
            Label9.Text = inc + 1

        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' First record: moves to row 0 unless it is already shown.
        If inc <> 0 Then
            inc = 0
            NavigateRecords()
            Label9.Text = inc + 1

        End If

    End Sub


    ''' <summary>
    ''' Starts an add: the last row is shown so its values fill the fields that commit copies into
    ''' the new row. After that, only commit stays usable until commit or cancel, and both entry
    ''' boxes start at 0.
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

    Private Sub btnCommit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCommit2.Click

        ' Both branches add the same row. They run when the table is empty or a row is shown;
        ' nothing happens when inc is -1 on a non-empty table.
        If MaxRows = "0" Then
            ' The builder attaches to da and derives the INSERT from the select, which da.Update
            ' needs to send the added row.
            Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
            Dim dr As DataRow
            dr = ds.Tables("AddressBook").NewRow
            ' The two boxes fill FirstName and Address1; the shown record's fields fill the other
            ' columns.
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


            ' Clear comes before Fill so the reread rows replace the old ones instead of being
            ' appended after them.
            ds.Tables("AddressBook").Clear()
            da.Fill(ds, "AddressBook")
            ' The table is read again, so it holds the new row with its key and the count rises
            ' by one.
            MaxRows = ds.Tables("AddressBook").Rows.Count
            ' inc now points at the last row read; for example, 8 rows give inc 7, and Label2
            ' shows the new count.
            inc = MaxRows - 1
            Label2.Text = MaxRows
            con.Close()

        ElseIf inc <> -1 Then
            Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
            Dim dr As DataRow
            dr = ds.Tables("AddressBook").NewRow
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
            Label2.Text = MaxRows
            con.Close()

        End If



    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate2.Click
        ' The builder lets da.Update generate the UPDATE command from the select.
        Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
        If inc < 0 OrElse inc >= MaxRows Then
            MsgBox("No More Rows")
            Exit Sub
        End If
        ' inc must point at an existing row; only columns 1 and 3 of that row are written back.
        ds.Tables("AddressBook").Rows(inc).Item(1) = txtbn1.Text
        ds.Tables("AddressBook").Rows(inc).Item(3) = txtcn2.Text

        ' Sends an UPDATE only for the row whose two columns changed; unmodified rows are skipped.
        da.Update(ds, "AddressBook")
        MsgBox("Data updated")

    End Sub

    Private Sub cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel.Click
        btnCommit2.Enabled = False
        btnAddNew2.Enabled = True
        btnUpdate2.Enabled = True
        btnDelete2.Enabled = True
        ' Cancel leaves add mode and shows the first record; on an empty table, NavigateRecords
        ' shows its message instead.
        inc = 0
        NavigateRecords()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete2.Click
        Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
        ' Answering No leaves the table untouched.
        If MessageBox.Show("Do you really want to Delete this Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No Then Exit Sub
        If MaxRows = "0" Then
            MsgBox("No More Rows")
        Else
            ' Delete marks the row, and once da.Update sends the DELETE the row leaves the table,
            ' so later positions shift down by one. For example, with 5 rows and inc 3, MaxRows
            ' becomes 4 and the view returns to row 0.
            ds.Tables("AddressBook").Rows(inc).Delete()
            MaxRows -= 1
            inc = 0
            da.Update(ds, "AddressBook")
            NavigateRecords()
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Refreshes the count label from MaxRows, which delete lowers by one and commit resets
        ' from a refill.
        Label10.Text = MaxRows
    End Sub


    Private Sub txtbn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbn1.Click

        ' Clicking an entry box clears it so a new value can be typed over the 0 that add placed
        ' there.
        txtbn1.Clear()
    End Sub

    Private Sub txtbn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbn1.TextChanged

    End Sub


    Private Sub txtcn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcn2.Click
        ' Same clearing as the first entry box, for the second value that commit and update write.
        txtcn2.Clear()
    End Sub

    Private Sub txtcn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcn2.TextChanged

    End Sub


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
End Class
