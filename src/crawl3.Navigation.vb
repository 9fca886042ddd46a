' Drives a form that loads display settings from text files into list boxes, then reads a database
' table into a DataSet so the user can step through, add, edit and delete its rows. A row index
' (inc) and a row count (MaxRows) are shared by every handler; NavigateRecords copies the row at
' inc into the text boxes, and the navigation buttons move inc and then call it. Adding takes two
' clicks: the add button jumps to the last row and unlocks commit, and commit builds a new row
' from the shown fields, writes it through the adapter and refills the table. Update and delete
' change the in-memory rows and push them back through the same adapter.
Imports System.Data.OleDb
Partial Public Class crawl3
    Inherits System.Windows.Forms.Form

    Private Sub crawl1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        i = 1
        Me.TopMost = True

        Dim reader6 As System.IO.StreamReader
        ' Each line of the file becomes one list item, and Peek returns -1 at the end of the file,
        ' so an empty file adds nothing.
        reader6 = New System.IO.StreamReader("D:\channelHD\ViedeoscreenPosition\VscreenPos.txt") 'insert dir of where you save file
        Do While reader6.Peek() > -1
            ListBox47.Items.Add(reader6.ReadLine())
        Loop
        reader6.Close()
        ' Selecting index 0 needs at least one line to have been read from the file.
        ListBox47.SelectedIndex = "0"

        Dim reader As System.IO.StreamReader
        ' These lines are listed, but unlike the other lists no item is selected afterwards.
        reader = New System.IO.StreamReader("D:\channelHD\data\datapos3.txt") 'insert dir of where you save file
        Do While reader.Peek() > -1
            ListBox1.Items.Add(reader.ReadLine())
        Loop
        reader.Close()

        Dim reader1 As System.IO.StreamReader
        reader1 = New System.IO.StreamReader("D:\channelHD\crawlpos3\crawlposL1.txt") 'insert dir of where you save file
        Do While reader1.Peek() > -1
            ListBox2.Items.Add(reader1.ReadLine())
        Loop
        reader1.Close()
        ListBox2.SelectedIndex = "0"
        Dim reader2 As System.IO.StreamReader
        reader2 = New System.IO.StreamReader("D:\channelHD\crawlpos3\crawlposT1.txt") 'insert dir of where you save file
        Do While reader2.Peek() > -1
            ListBox3.Items.Add(reader2.ReadLine())
        Loop
        reader2.Close()
        ListBox3.SelectedIndex = "0"

        Dim reader5 As System.IO.StreamReader
        reader5 = New System.IO.StreamReader("D:\channelHD\Lsizebanner Rolling Time\rolltime.txt") 'insert dir of where you save file
        Do While reader5.Peek() > -1
            ListBox4.Items.Add(reader5.ReadLine())
        Loop
        reader5.Close()
        ListBox4.SelectedIndex = "0"
        dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
        dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"

        con.ConnectionString = dbProvider & dbSource

        con.Open()

        sql = "select * from tblContacts"
        da = New OleDbDataAdapter(sql, con)

        ' Fill runs the select and copies every row of the contacts table into a DataSet table
        ' named crawl3, and every other handler reaches the data by that name.
        da.Fill(ds, "crawl3")

        con.Close()

        MaxRows = ds.Tables("crawl3").Rows.Count
        ' A value of -1 marks that no row is shown yet.
        inc = -1

        Label10.Text = MaxRows

        ' With no rows, adding stays enabled, most other buttons are disabled and inc stays -1, so
        ' the first-row display below is skipped.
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
            Exit Sub
        End If

        ' inc was just set to -1, so this block runs whenever rows exist: it shows the first row
        ' and puts its 1-based position in Label9. For example, 5 rows give Label10 "5" and Label9
        ' "1".
        If inc <> 0 Then
            inc = 0
            NavigateRecords()
            Label9.Text = inc + 1
        End If
    End Sub
    ''' <summary>
    ''' Copies the row at inc into the text boxes by column position, skipping columns 0 and 9.
    ''' Rows(inc) is indexed directly, so inc must lie between 0 and MaxRows - 1.
    ''' </summary>
    Private Sub NavigateRecords()

        If MaxRows = "0" Then
            MsgBox("No More Rows")
            Exit Sub
        End If
        txtbn.Text = ds.Tables("crawl3").Rows(inc).Item(1)
        bnpos.Text = ds.Tables("crawl3").Rows(inc).Item(2)
        txtcn.Text = ds.Tables("crawl3").Rows(inc).Item(3)
        cnpos.Text = ds.Tables("crawl3").Rows(inc).Item(4)
        txtsc.Text = ds.Tables("crawl3").Rows(inc).Item(5)
        scpos.Text = ds.Tables("crawl3").Rows(inc).Item(6)
        txtlg1.Text = ds.Tables("crawl3").Rows(inc).Item(7)
        lg1pos.Text = ds.Tables("crawl3").Rows(inc).Item(8)
        txtlg2.Text = ds.Tables("crawl3").Rows(inc).Item(10)
        lg2pos.Text = ds.Tables("crawl3").Rows(inc).Item(11)
        txtcsw.Text = ds.Tables("crawl3").Rows(inc).Item(12)
        txtcsh.Text = ds.Tables("crawl3").Rows(inc).Item(13)
        txtcsa.Text = ds.Tables("crawl3").Rows(inc).Item(14)
        speed.Text = ds.Tables("crawl3").Rows(inc).Item(15)
        bnpos1.Text = ds.Tables("crawl3").Rows(inc).Item(16)
        autopos.Text = ds.Tables("crawl3").Rows(inc).Item(17)
        bit.Text = ds.Tables("crawl3").Rows(inc).Item(18)
        txtmstyle.Text = ds.Tables("crawl3").Rows(inc).Item(19)
        txttrans.Text = ds.Tables("crawl3").Rows(inc).Item(20)
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' With 3 rows and inc 1, the index moves to 2 and Label9 shows 3; at inc 2 the last row
        ' has been reached, so the message appears instead.
        If inc <> MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1
        Else
            MsgBox("No More Rows")
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' At inc 0 there is no earlier row, so the index is left where it is.
        If inc > 0 Then
            inc = inc - 1
            NavigateRecords()
            Label9.Text = inc + 1
        Else
            MsgBox("First Record")
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If inc <> MaxRows - 1 Then
            inc = MaxRows - 1
            NavigateRecords()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If inc <> 0 Then
            inc = 0
            NavigateRecords()
        End If
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew2.Click
        ' Moving to the last row first means the shown fields hold that row's values, and commit
        ' copies them into every column except the two typed ones.
        If inc <> MaxRows - 1 Then
            inc = MaxRows - 1
            NavigateRecords()
        End If

        btnCommit2.Enabled = True
        btnAddNew2.Enabled = False
        btnUpdate2.Enabled = False
        btnDelete2.Enabled = False
        ' Assigning 0 puts the text "0" in both boxes as defaults for the two new values.
        txtbn1.Text = 0
        txtcn2.Text = 0
    End Sub

    Private Sub btnCommit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCommit2.Click
        ' Both branches build the same row. This one handles a table that was empty at load, where
        ' inc is still -1 and the second test would fail.
        If MaxRows = "0" Then
            ' The command builder gives the adapter the insert command that Update needs, derived
            ' from the adapter's select statement.
            Dim builder As New OleDbCommandBuilder(da)
            Dim newRow As DataRow = ds.Tables("crawl3").NewRow()
            ' The two boxes give FirstName and Address1; the other columns take the shown fields.
            newRow("FirstName") = txtbn1.Text
            newRow("Surname") = bnpos.Text
            newRow("Address1") = txtcn2.Text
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

            ' Adding the row marks it as new, and Update then sends it to the database as an
            ' insert.
            ds.Tables("crawl3").Rows.Add(newRow)
            da.Update(ds, "crawl3")
            MsgBox("New Record added to the Database")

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

            ' Clearing before Fill keeps the reload from appending the rows a second time.
            ' Afterwards the count and index point at the last row: 4 rows plus the new one give
            ' MaxRows 5 and inc 4.
            ds.Tables("crawl3").Clear()
            da.Fill(ds, "crawl3")
            MaxRows = ds.Tables("crawl3").Rows.Count
            inc = MaxRows - 1

            Label2.Text = MaxRows
            con.Close()
            Exit Sub
        End If

        ' Runs whenever a row was shown, which is the usual case after load. It repeats the insert
        ' and reload of the branch above.
        If inc <> -1 Then
            Dim builder As New OleDbCommandBuilder(da)
            Dim newRow As DataRow = ds.Tables("crawl3").NewRow()
            newRow("FirstName") = txtbn1.Text
            newRow("Surname") = bnpos.Text
            newRow("Address1") = txtcn2.Text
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
            MsgBox("New Record added to the Database")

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
            inc = MaxRows - 1

            Label2.Text = MaxRows
            con.Close()
        End If
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate2.Click
        ' Guards the direct Rows(inc) index below; inc is -1 when the table was empty at load.
        If inc < 0 OrElse inc >= MaxRows Then
            MsgBox("No More Rows")
            Exit Sub
        End If
        Dim builder As New OleDbCommandBuilder(da)
        ' Writes txtbn1 into column 1 and txtcn2 into column 3 of the current row.
        ds.Tables("crawl3").Rows(inc).Item(1) = txtbn1.Text
        ds.Tables("crawl3").Rows(inc).Item(3) = txtcn2.Text
        ' Update finds the row marked as modified and writes it back using the update command from
        ' the builder.
        da.Update(ds, "crawl3")
        MsgBox("Data updated")
    End Sub

    Private Sub cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel.Click
        btnCommit2.Enabled = False
        btnAddNew2.Enabled = True
        btnUpdate2.Enabled = True
        btnDelete2.Enabled = True
        ' Returning to the first row redraws the fields the add step left showing; when there are
        ' no rows, NavigateRecords only shows its message.
        inc = 0
        NavigateRecords()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete2.Click
        Dim builder As New OleDbCommandBuilder(da)

        ' Answering No returns before anything is marked or sent.
        If MessageBox.Show("Do you really want to Delete this Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        If MaxRows = "0" Then
            MsgBox("No More Rows")
            Exit Sub
        End If
        ' Delete only marks the row. Update must run before NavigateRecords, because a successful
        ' Update removes the marked row from the table and the remaining rows shift down. For
        ' example, deleting row 2 of 5 leaves 4 rows and then shows row 0.
        ds.Tables("crawl3").Rows(inc).Delete()
        ' The count is lowered by hand to match the row that Update removes, so the table is not
        ' recounted.
        MaxRows = MaxRows - 1
        inc = 0
        da.Update(ds, "crawl3")
        NavigateRecords()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Refreshes the count label from MaxRows, which load, commit and delete keep up to date.
        Label10.Text = MaxRows

    End Sub

    Private Sub txtbn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbn1.Click
        ' Clicking the box empties it, so the "0" default from the add step does not have to be
        ' erased by hand.
        txtbn1.Clear()
    End Sub

    Private Sub txtbn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbn1.TextChanged

    End Sub

    Private Sub txtcn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcn2.Click
        ' Clears this box on click in the same way as the first typed box.
        txtcn2.Clear()
    End Sub

    Private Sub txtcn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcn2.TextChanged

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
