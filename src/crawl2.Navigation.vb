' Shows the rows of the tblContacts table from an Access database on a form, one record at a time,
' and lets the user step through, add, edit and delete them. Load fills three list boxes from text
' files, then fills the shared DataSet ds through adapter da and sets MaxRows to the row count and
' inc to the current row index. The navigation handlers move inc and then call NavigateRecords,
' which copies row inc into the text boxes, so inc must stay between 0 and MaxRows - 1 while rows
' exist. Add, update and delete write back through da.Update after attaching an
' OleDbCommandBuilder.
Imports System.Data
Imports System.Data.OleDb
Partial Public Class crawl2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Keeps the form above other windows, loads the list boxes, then reads the whole table into
    ''' memory. With 3 rows, for example, inc ends at 0, Label9 shows 1 and Label10 shows 3.
    ''' </summary>
    Private Sub crawl1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Dim r1 As New System.IO.StreamReader("D:\channelHD\data\datapos2.txt")
        ' Peek returns -1 at end of file, so each line becomes one list item, blank lines
        ' included.
        Do While r1.Peek > -1
            ListBox1.Items.Add(r1.ReadLine())
        Loop

        r1.Close()

        Dim r As New System.IO.StreamReader("D:\channelHD\crawlpos2\crawlposL1.txt")
        Do While r.Peek > -1
            ListBox2.Items.Add(r.ReadLine())
        Loop

        r.Close()
        ' The position file must hold at least one line, or selecting index 0 throws.
        ListBox2.SelectedIndex = "0"

        Dim r2 As New System.IO.StreamReader("D:\channelHD\crawlpos2\crawlposT1.txt")
        Do While r2.Peek > -1
            ListBox3.Items.Add(r2.ReadLine())
        Loop

        r2.Close()
        ListBox3.SelectedIndex = "0"


        dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
        dbSource = "data Source= D:\channelHD\Data\crawl2.mdb"
        con.ConnectionString = dbProvider + dbSource
        con.Open()
        sql = "select * from tblContacts"
        da = New OleDb.OleDbDataAdapter(sql, con)
        ' Fill opens and closes the connection itself when it is closed, so the explicit Open and
        ' Close here only bracket the read.
        da.Fill(ds, "crawl2")
        con.Close()

        MaxRows = ds.Tables("crawl2").Rows.Count

        ' -1 marks that no record is shown yet; the ElseIf below is therefore always true when
        ' rows exist, and it moves to the first row.
        inc = -1
        Label10.Text = MaxRows

        ' With no rows, only adding is possible, so every button that needs a current record is
        ' turned off.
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

        ElseIf inc <> 0 Then
            inc = 0
            NavigateRecords()
            Label9.Text = inc + 1

        End If
    End Sub

    ''' <summary>
    ''' Copies positional columns 1 to 8 and 10 to 20 of row inc into the boxes; column 0 and column
    ''' 9 are not shown. The caller must have set inc to a valid index beforehand.
    ''' </summary>
    Private Sub NavigateRecords()

        If MaxRows = "0" Then
            MsgBox("No More Rows")
            Exit Sub
        Else
            txtbn.Text = ds.Tables("crawl2").Rows(inc).Item(1)
            bnpos.Text = ds.Tables("crawl2").Rows(inc).Item(2)
            txtcn.Text = ds.Tables("crawl2").Rows(inc).Item(3)
            cnpos.Text = ds.Tables("crawl2").Rows(inc).Item(4)
            txtsc.Text = ds.Tables("crawl2").Rows(inc).Item(5)
            scpos.Text = ds.Tables("crawl2").Rows(inc).Item(6)
            txtlg1.Text = ds.Tables("crawl2").Rows(inc).Item(7)
            lg1pos.Text = ds.Tables("crawl2").Rows(inc).Item(8)
            txtlg2.Text = ds.Tables("crawl2").Rows(inc).Item(10)
            lg2pos.Text = ds.Tables("crawl2").Rows(inc).Item(11)
            txtcsw.Text = ds.Tables("crawl2").Rows(inc).Item(12)
            txtcsh.Text = ds.Tables("crawl2").Rows(inc).Item(13)
            txtcsa.Text = ds.Tables("crawl2").Rows(inc).Item(14)
            speed.Text = ds.Tables("crawl2").Rows(inc).Item(15)
            bnpos1.Text = ds.Tables("crawl2").Rows(inc).Item(16)
            autopos.Text = ds.Tables("crawl2").Rows(inc).Item(17)
            bit.Text = ds.Tables("crawl2").Rows(inc).Item(18)
            txtmstyle.Text = ds.Tables("crawl2").Rows(inc).Item(19)
            txttrans.Text = ds.Tables("crawl2").Rows(inc).Item(20)



        End If
    End Sub

  

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Next record: stops at MaxRows - 1, so with 3 rows and inc at 2 the user only gets the
        ' message.
        If inc <> MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1
        Else
            MsgBox("No More Rows")
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Previous record: stops at index 0.
        If inc > 0 Then
            inc = inc - 1
            NavigateRecords()
            Label9.Text = inc + 1
        Else
            MsgBox("First Record")
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Jumps to the last row; Label9 is not updated here.
        If inc <> MaxRows - 1 Then
            inc = MaxRows - 1
            NavigateRecords()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Jumps to the first row; Label9 is not updated here.
        If inc <> 0 Then
            inc = 0
            NavigateRecords()
        End If
    End Sub

    ''' <summary>
    ''' Prepares an insert by showing the last record, whose other fields will be copied into the
    ''' new row, and setting the two entry boxes to 0.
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
    ''' Both branches run the same insert; it proceeds when the table is empty or a record has been
    ''' shown.
    ''' </summary>
    Private Sub btnCommit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCommit2.Click

        If MaxRows = "0" Then


            ' The builder derives INSERT, UPDATE and DELETE commands from the adapter's SELECT,
            ' which da.Update needs in order to write rows back.
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            Dim dr As DataRow
            dr = ds.Tables("crawl2").NewRow()
            ' The two boxes give FirstName and Address1, and the shown record's fields the other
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
            ds.Tables("crawl2").Rows.Add(dr)
            ' Sends the added row to the database as an INSERT.
            da.Update(ds, "crawl2")

            MsgBox("New Record added to the Database")

            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl2.mdb"
            con.ConnectionString = dbProvider + dbSource
            con.Close()
            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True


            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl2.mdb"
            con.ConnectionString = dbProvider + dbSource
            con.Open()
            ' Clearing first stops Fill from appending the reloaded rows to those already held,
            ' and the reload brings back the rows as stored in the database. inc then points at
            ' the last row, which Label2 reports by count.
            ds.Tables("crawl2").Clear()
            da.Fill(ds, "crawl2")
            MaxRows = ds.Tables("crawl2").Rows.Count
            inc = MaxRows - 1
            Label2.Text = MaxRows
            con.Close()

        ElseIf inc <> -1 Then

            Dim cb As New OleDb.OleDbCommandBuilder(da)
            Dim dr As DataRow
            dr = ds.Tables("crawl2").NewRow()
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
            ds.Tables("crawl2").Rows.Add(dr)
            da.Update(ds, "crawl2")

            MsgBox("New Record added to the Database")

            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl2.mdb"
            con.ConnectionString = dbProvider + dbSource
            con.Close()
            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True


            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl2.mdb"
            con.ConnectionString = dbProvider + dbSource
            con.Open()
            ds.Tables("crawl2").Clear()
            da.Fill(ds, "crawl2")
            MaxRows = ds.Tables("crawl2").Rows.Count
            inc = MaxRows - 1
            Label2.Text = MaxRows
            con.Close()

        End If
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate2.Click
        ' Guards the row index, since inc is -1 before any record has been shown.
        If inc < 0 OrElse inc >= MaxRows Then
            MsgBox("No More Rows")
            Exit Sub
        End If

        Dim cb As New OleDb.OleDbCommandBuilder(da)

        ' These positional columns are the same ones NavigateRecords shows in txtbn and txtcn.
        ds.Tables("crawl2").Rows(inc).Item(1) = txtbn1.Text
        ds.Tables("crawl2").Rows(inc).Item(3) = txtcn2.Text
        ' Only the changed row is written, as an UPDATE built from the command builder.
        da.Update(ds, "crawl2")

        MsgBox("Data updated")

    End Sub

    ''' <summary>
    ''' Abandons an insert: restores the buttons and shows the first record, leaving Label9
    ''' unchanged.
    ''' </summary>
    Private Sub cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel.Click
        btnCommit2.Enabled = False
        btnAddNew2.Enabled = True
        btnUpdate2.Enabled = True
        btnDelete2.Enabled = True
        inc = 0
        NavigateRecords()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete2.Click

        Dim cb As New OleDb.OleDbCommandBuilder(da)
        If MessageBox.Show("Do you really want to Delete this Record?", "Delete", MessageBoxButtons.YesNo,
MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        If MaxRows = "0" Then
            MsgBox("No More Rows")
        Else

            ' Delete only marks the row; it stays in the table until da.Update sends the DELETE
            ' and accepts the change. After that, index 0 is the first remaining row, and if none
            ' remain, NavigateRecords shows the "No More Rows" message instead.
            ds.Tables("crawl2").Rows(inc).Delete()
            MaxRows = MaxRows - 1
            inc = 0
            da.Update(ds, "crawl2")
            NavigateRecords()

        End If
    End Sub

   
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Refreshes the displayed count from MaxRows.
        Label10.Text = MaxRows
    End Sub

    Private Sub txtbn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbn1.Click
        ' Clicking an entry box empties it so a new value can be typed.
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
        ' Previous record, the same as Button3, for the second set of buttons that Load disables
        ' when the table is empty.
        If inc > 0 Then
            inc = inc - 1
            NavigateRecords()
            Label9.Text = inc + 1
        Else
            MsgBox("First Record")
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Next record, the same as Button4.
        If inc <> MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1
        Else
            MsgBox("No More Rows")
        End If
    End Sub

 

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Last record; unlike Button5, it also updates Label9.
        If inc <> MaxRows - 1 Then
            inc = MaxRows - 1
            NavigateRecords()
            Label9.Text = inc + 1
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' When the table is empty, inc is still -1 from Load, so the inner test compares -1 with
        ' -1 and nothing more runs after the message.
        If MaxRows = "0" Then
            MsgBox("No file")
            If inc <> MaxRows - 1 Then
                inc = inc + 1
                NavigateRecords()
                Label9.Text = inc + 1
            End If
        Else
            ' With rows, this moves to the first record and updates Label9.
            If inc <> 0 Then
                inc = 0
                NavigateRecords()
                Label9.Text = inc + 1
            End If
        End If
    End Sub


    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

   
End Class
