' Loads lines from position text files into list boxes and a contacts table from an Access
' database into a DataSet, then lets the user page through, add, change and delete the table's
' rows. The handlers share the table "AddressBook" in ds, the adapter da, the row index inc and
' the row count MaxRows; inc is -1 while no row has been shown. Navigation handlers move inc and
' then call NavigateRecords to copy that row into the fields. Each editing handler builds an
' OleDbCommandBuilder on da before calling da.Update, and the add button puts the buttons into a
' commit mode that commit or cancel ends.
Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Partial Public Class crawl1
    Inherits System.Windows.Forms.Form

    Private Sub crawl1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Left = 0
        Me.Top = 0
        ' Each line of the file becomes one list item, in file order. The file must hold at least
        ' one line, because setting SelectedIndex to 0 on an empty list throws.
        Dim sr As New IO.StreamReader("D:\channelHD\ViedeoscreenPosition\VscreenPos.txt")
        While sr.Peek > -1
            Me.ListBox47.Items.Add(sr.ReadLine)
        End While
        sr.Close()
        Me.ListBox47.SelectedIndex = "0"
        Me.TopMost = True

        ''''''''''''''''''''''''''''positiondata

        Dim sr6 As New IO.StreamReader("D:\channelHD\data\datapos.txt")
        ' Unlike the other lists, ListBox1 gets no selection after loading, so its SelectedIndex
        ' stays -1.
        While sr6.Peek > -1
            Me.ListBox1.Items.Add(sr6.ReadLine)
        End While
        sr6.Close()

        ''''''''''''''''''''''''''''crawlpos''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Dim sr1 As New IO.StreamReader("D:\channelHD\crawlpos\crawlposL1.txt")
        While sr1.Peek > -1
            Me.ListBox2.Items.Add(sr1.ReadLine)
        End While
        sr1.Close()
        ' ListBox2 and ListBox3 are loaded the same way and need a non-empty file for the same
        ' reason.
        Me.ListBox2.SelectedIndex = "0"
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        Dim sr0 As New IO.StreamReader("D:\channelHD\crawlpos\crawlposT1.txt")
        While sr0.Peek > -1
            Me.ListBox3.Items.Add(sr0.ReadLine)
        End While
        sr0.Close()
        Me.ListBox3.SelectedIndex = "0"

        ' The provider and the file path are joined into one connection string; the commit handler
        ' sets the same two values again before it reconnects.
        dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
        dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"

        con.ConnectionString = dbProvider & dbSource
        con.Open()

        sql = "select * from tblContacts"
        da = New OleDbDataAdapter(sql, con)
        ' Fill reads all of tblContacts into the in-memory table AddressBook, so the connection
        ' can be closed at once; later reads come from ds and writes go through da.
        da.Fill(ds, "AddressBook")
        con.Close()
        MaxRows = ds.Tables("AddressBook").Rows.Count

        ' inc starts at -1, meaning no row is shown yet; Label10 shows the row count.
        inc = -1
        Label10.Text = MaxRows
        ' The string "0" is converted and compared as the number 0. With an empty table only
        ' btnAddNew1 stays usable and the navigation and edit buttons are disabled.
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
            ' inc was just set to -1, so this test always passes, and the first row is shown with
            ' Label9 reading its 1-based position, 1.
            If Not inc = 0 Then
                inc = 0
                NavigateRecords()
                Label9.Text = inc + 1
            End If
        End If
    End Sub
    ''' <summary>
    ''' Copies the row at inc into the fields by column position, so it depends on the column order
    ''' of tblContacts. Column 9 is never shown. inc must be between 0 and MaxRows - 1. A null cell
    ''' is shown as empty text.
    ''' </summary>
    Private Sub NavigateRecords()
        If MaxRows = "0" Then
            MsgBox("No More Rows")
        Else
            ' Column 0 is not copied either, so the fields start at column 1.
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
        ' Moves one row forward, and Label9 shows inc + 1, so the third row (inc 2) reads 3. On an
        ' empty table inc and MaxRows - 1 are both -1, so the message shows instead of a row being
        ' read.
        If Not inc = MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1
        Else
            MsgBox("No More Rows")
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Moves one row back and stops at row 0. From the -1 start state it also shows the
        ' message.
        If inc > 0 Then
            inc = inc - 1
            NavigateRecords()
            Label9.Text = inc + 1
        Else
            MsgBox("First Record")
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Jumps to the last row; for example MaxRows 5 sets inc to 4. Label9 is not refreshed
        ' here, so it keeps the previous position.
        If Not inc = MaxRows - 1 Then
            inc = MaxRows - 1
            NavigateRecords()
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Jumps to the first row; as with the last-row jump, Label9 keeps its old value.
        If Not inc = 0 Then
            inc = 0
            NavigateRecords()
        End If
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew2.Click
        ' Shows the last row before commit mode starts, so the fields the commit copies into the
        ' new row start out as that row's values.
        If Not inc = MaxRows - 1 Then
            inc = MaxRows - 1
            NavigateRecords()
        End If

        ' Of the four data buttons only Commit stays enabled, until commit or cancel resets them.
        btnCommit2.Enabled = True
        btnAddNew2.Enabled = False
        btnUpdate2.Enabled = False
        btnDelete2.Enabled = False
        ' The two entry boxes start as "0"; clicking either one clears it (see txtbn_Click and
        ' txtcn_Click).
        txtbn1.Text = 0
        txtcn2.Text = 0

    End Sub


    ''' <summary>
    ''' Both branches add a row: FirstName and Address1 from the two boxes, every other column from
    ''' the shown record's fields. The second branch does nothing while inc is -1, which happens when rows exist but none has
    ''' been shown yet.
    ''' </summary>
    Private Sub btnCommit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCommit2.Click
        If MaxRows = "0" Then
            ' The builder attaches to da and generates, from da's select query, the INSERT that
            ' da.Update needs for the added row.
            Dim Cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
            Dim NewRow As DataRow
            ' NewRow only makes a row with the table's schema; Rows.Add below marks it Added so
            ' da.Update inserts it. The row is filled by column name while NavigateRecords reads
            ' by position, so both must change together if the columns of tblContacts are
            ' reordered.
            NewRow = ds.Tables("AddressBook").NewRow()
            NewRow.Item("FirstName") = txtbn1.Text
            NewRow.Item("Surname") = bnpos.Text
            NewRow.Item("Address1") = txtcn2.Text
            NewRow.Item("Address2") = cnpos.Text
            NewRow.Item("Address3") = txtsc.Text
            NewRow.Item("Postcode") = scpos.Text
            NewRow.Item("Phone") = txtlg1.Text
            NewRow.Item("Email") = lg1pos.Text
            NewRow.Item("ex1") = txtlg2.Text
            NewRow.Item("ex2") = lg2pos.Text
            NewRow.Item("ex3") = txtcsw.Text
            NewRow.Item("ex4") = txtcsh.Text
            NewRow.Item("ex5") = txtcsa.Text
            NewRow.Item("ex6") = speed.Text
            NewRow.Item("ex7") = bnpos1.Text
            NewRow.Item("ex8") = autopos.Text
            NewRow.Item("ex9") = bit.Text
            NewRow.Item("ex10") = txtmstyle.Text
            NewRow.Item("ex11") = txttrans.Text
            ds.Tables("AddressBook").Rows.Add(NewRow)
            ' Update sends only rows whose state has changed, here the one added row. It opens and
            ' closes con itself, since con is closed at this point.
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


            ' Reading the table again makes the in-memory table match the file after the insert;
            ' clearing it first means it holds only the rows that Fill reads back.
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\AddressBook.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()
            ds.Tables("AddressBook").Clear()
            da.Fill(ds, "AddressBook")
            ' The count is taken from the table as read again from the file. Only Label2 is
            ' refreshed, not Label10.
            MaxRows = ds.Tables("AddressBook").Rows.Count
            ' inc points at the new last row: 3 rows before the insert give MaxRows 4 and inc 3.
            ' NavigateRecords is not called, so the fields are not refreshed.
            inc = MaxRows - 1
            Label2.Text = MaxRows
            con.Close()
        Else

            ' This branch runs the same steps as the empty-table branch above.
            If Not inc = -1 Then
                Dim Cb1 As OleDbCommandBuilder = New OleDbCommandBuilder(da)
                Dim NewRow As DataRow
                NewRow = ds.Tables("AddressBook").NewRow()

                NewRow.Item("FirstName") = txtbn1.Text
                NewRow.Item("Surname") = bnpos.Text
                NewRow.Item("Address1") = txtcn2.Text
                NewRow.Item("Address2") = cnpos.Text
                NewRow.Item("Address3") = txtsc.Text
                NewRow.Item("Postcode") = scpos.Text
                NewRow.Item("Phone") = txtlg1.Text
                NewRow.Item("Email") = lg1pos.Text
                NewRow.Item("ex1") = txtlg2.Text
                NewRow.Item("ex2") = lg2pos.Text
                NewRow.Item("ex3") = txtcsw.Text
                NewRow.Item("ex4") = txtcsh.Text
                NewRow.Item("ex5") = txtcsa.Text
                NewRow.Item("ex6") = speed.Text
                NewRow.Item("ex7") = bnpos1.Text
                NewRow.Item("ex8") = autopos.Text
                NewRow.Item("ex9") = bit.Text
                NewRow.Item("ex10") = txtmstyle.Text
                NewRow.Item("ex11") = txttrans.Text

                ds.Tables("AddressBook").Rows.Add(NewRow)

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
        End If
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate2.Click
        ' The guard keeps inc within 0 to MaxRows - 1, so the -1 start state or an empty table
        ' shows the message instead of reading a missing row.
        If inc < 0 OrElse inc >= MaxRows Then
            MsgBox("No More Rows")
            Exit Sub
        End If

        ' To generate the UPDATE the builder needs the select to return key column information; if
        ' tblContacts has no primary key, da.Update throws InvalidOperationException.
        Dim Cb2 As OleDbCommandBuilder = New OleDbCommandBuilder(da)
        ' Overwrites columns 1 and 3 of the row at inc.
        ds.Tables("AddressBook").Rows(inc).Item(1) = txtbn1.Text
        ds.Tables("AddressBook").Rows(inc).Item(3) = txtcn2.Text
        ' Only the edited row is Modified, so Update sends one UPDATE for it. The fields shown by
        ' NavigateRecords are not refreshed with the new values.
        da.Update(ds, "AddressBook")
        MsgBox("Data updated")

    End Sub

    Private Sub cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel.Click
        ' Resets the buttons as a commit would, but writes nothing, and then shows the first row.
        ' With an empty table NavigateRecords shows its message instead.
        btnCommit2.Enabled = False
        btnAddNew2.Enabled = True
        btnUpdate2.Enabled = True
        btnDelete2.Enabled = True
        inc = 0
        NavigateRecords()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete2.Click
        ' The builder is attached before the confirmation so da can generate the DELETE when
        ' Update runs; answering No leaves the data unchanged.
        Dim cb3 As OleDbCommandBuilder = New OleDbCommandBuilder(da)
        If MessageBox.Show("Do you really want to Delete this Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        If MaxRows = "0" Then
            MsgBox("No More Rows")
        Else
            ' Delete only marks the row. da.Update sends the DELETE and, on success, accepts the
            ' change, which removes the row so indexes match MaxRows again. For example, deleting
            ' one of 4 rows leaves MaxRows 3 and shows row 0. Deleting the last remaining row
            ' leaves MaxRows 0, so NavigateRecords shows its message and the fields keep the
            ' deleted values.
            ds.Tables("AddressBook").Rows(inc).Delete()
            MaxRows = MaxRows - 1
            inc = 0
            da.Update(ds, "AddressBook")
            NavigateRecords()

        End If
    End Sub



    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' In the code shown, Label10 is set only at load and here, so this brings it up to date
        ' after adds or deletes change MaxRows.
        Label10.Text = MaxRows
    End Sub


    Private Sub txtbn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbn1.Click
        ' Empties the box on every click, including a click made only to place the cursor, so text
        ' already typed is lost if the box is clicked again.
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
    ''' <summary>
    ''' Takes the same previous-row step as Button3; it is disabled at load when the table is empty.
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


    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Takes the same next-row step as Button4; it is disabled at load when the table is empty.
        If Not inc = MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1
        Else
            MsgBox("No More Rows")
        End If
    End Sub
End Class
