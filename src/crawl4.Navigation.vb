' Loads three text files into list boxes, reads every row of tblContacts from the .mdb database
' into the dataset table "crawl4", and lets the user step through those rows with first, previous,
' next and last buttons. The shared cursor inc indexes the current row and MaxRows holds the row
' count. NavigateRecords copies row inc into the form's fields, so each handler that moves inc
' calls it afterwards and then shows inc + 1 in Label9. Add, commit, update and delete handlers
' write through the adapter da, and the commit path refills the table afterwards. The load handler
' must run first, because it fills ds and sets MaxRows and inc.
Option Strict Off
Imports System.Management
Partial Public Class crawl4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The string "0" literals compared with MaxRows and assigned to SelectedIndex are converted
    ''' implicitly, which Option Strict Off permits.
    ''' </summary>
    Private Sub crawl1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Me.TopMost = True
        Dim reader As System.IO.StreamReader
        reader = New System.IO.StreamReader("D:\channelHD\data\datapos4.txt")
        ' Peek returns -1 at the end of the stream, so the loop adds one item per line, blank
        ' lines included; an empty file leaves the list empty.
        Do While reader.Peek > -1
            Dim line As String
            line = reader.ReadLine()
            ListBox1.Items.Add(line)
        Loop
        reader.Close()



        Dim reader2 As System.IO.StreamReader
        reader2 = New System.IO.StreamReader("D:\channelHD\emercrawlpos\crawlposL1.txt")
        Do While reader2.Peek > -1
            Dim line As String
            line = reader2.ReadLine()
            ListBox2.Items.Add(line)
        Loop
        reader2.Close()
        ' Selecting index 0 needs at least one line in the file, so an empty file makes this
        ' assignment throw; the same holds for ListBox3 below.
        ListBox2.SelectedIndex = "0"

        Dim reader3 As System.IO.StreamReader
        reader3 = New System.IO.StreamReader("D:\channelHD\emercrawlpos\crawlposT1.txt")
        Do While reader3.Peek > -1
            Dim line As String
            line = reader3.ReadLine()
            ListBox3.Items.Add(line)
        Loop
        reader3.Close()
        ListBox3.SelectedIndex = "0"

        dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
        dbSource = "data Source= D:\channelHD\Data\crawl4.mdb"
        con.ConnectionString = dbProvider & dbSource
        con.Open()
        sql = "select * from tblContacts"
        da = New OleDb.OleDbDataAdapter(sql, con)
        ' Fill loads all rows of tblContacts into the table named "crawl4", so the numeric column
        ' indexes used in NavigateRecords follow tblContacts' column order.
        da.Fill(ds, "crawl4")
        con.Close()


        MaxRows = ds.Tables("crawl4").Rows.Count
        ' -1 means no current row; with rows present the branch below moves to row 0, e.g. 5 rows
        ' gives Label10 = 5 and Label9 = 1.
        inc = -1

        Label10.Text = MaxRows
        ' With an empty table only adding stays enabled, and inc remains -1.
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
            If inc <> 0 Then
                inc = 0
                NavigateRecords()
                Label9.Text = inc + 1
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills the fields from row inc, using columns 1 to 8 and 10 to 20 and leaving out columns 0
    ''' and 9. When MaxRows is non-zero, inc must lie between 0 and MaxRows - 1. A null cell cannot
    ''' be converted to text and would fail here.
    ''' </summary>
    Private Sub NavigateRecords()

        If MaxRows = "0" Then
            MsgBox("No More Rows")
        Else
            txtbn.Text = ds.Tables("crawl4").Rows(inc).Item(1)
            bnpos.Text = ds.Tables("crawl4").Rows(inc).Item(2)
            txtcn.Text = ds.Tables("crawl4").Rows(inc).Item(3)
            cnpos.Text = ds.Tables("crawl4").Rows(inc).Item(4)
            txtsc.Text = ds.Tables("crawl4").Rows(inc).Item(5)
            scpos.Text = ds.Tables("crawl4").Rows(inc).Item(6)
            txtlg1.Text = ds.Tables("crawl4").Rows(inc).Item(7)
            lg1pos.Text = ds.Tables("crawl4").Rows(inc).Item(8)
            txtlg2.Text = ds.Tables("crawl4").Rows(inc).Item(10)
            lg2pos.Text = ds.Tables("crawl4").Rows(inc).Item(11)
            txtcsw.Text = ds.Tables("crawl4").Rows(inc).Item(12)
            txtcsh.Text = ds.Tables("crawl4").Rows(inc).Item(13)
            txtcsa.Text = ds.Tables("crawl4").Rows(inc).Item(14)
            speed.Text = ds.Tables("crawl4").Rows(inc).Item(15)
            bnpos1.Text = ds.Tables("crawl4").Rows(inc).Item(16)
            autopos.Text = ds.Tables("crawl4").Rows(inc).Item(17)
            bit.Text = ds.Tables("crawl4").Rows(inc).Item(18)

            txtmstyle.Text = ds.Tables("crawl4").Rows(inc).Item(19)
            txttrans.Text = ds.Tables("crawl4").Rows(inc).Item(20)

        End If

    End Sub


    ''' <summary>
    ''' Next stops at MaxRows - 1; with 3 rows and inc = 2 it shows the message instead of moving.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        If inc <> (MaxRows - 1) Then
            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1
        Else
            MsgBox("No More Rows")
        End If
    End Sub

    ''' <summary>
    ''' Previous stops at row 0 and says so rather than going to -1.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If inc > 0 Then

            inc = inc - 1
            NavigateRecords()
            Label9.Text = inc + 1
        Else
            MsgBox("First Record")
        End If
    End Sub

    ''' <summary>
    ''' Last jumps straight to MaxRows - 1 and does nothing if already there.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If inc <> (MaxRows - 1) Then
            inc = MaxRows - 1
            NavigateRecords()
            Label9.Text = inc + 1
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If inc <> 0 Then
            inc = 0
            NavigateRecords()
            Label9.Text = inc + 1
        End If

    End Sub

    ''' <summary>
    ''' Moves to the last record so the other shown fields hold that row's values for the new
    ''' record, puts 0 in the two entry boxes, and leaves only commit enabled until commit or
    ''' cancel.
    ''' </summary>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew2.Click
        If inc <> (MaxRows - 1) Then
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
    ''' Both branches insert the same row; the second runs only when rows exist and a record is
    ''' current, so with rows present and inc still -1 nothing is saved.
    ''' </summary>
    Private Sub btnCommit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCommit2.Click
        If MaxRows = "0" Then
            ' cb is never read; creating it attaches it to da so that Update can generate the
            ' INSERT for the added row.
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            Dim newRow As DataRow = ds.Tables("crawl4").NewRow
            ' The two boxes give FirstName and Address1, the shown fields the other columns.
            newRow.Item("FirstName") = txtbn1.Text
            newRow.Item("Surname") = bnpos.Text
            newRow.Item("Address1") = txtcn2.Text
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
            ds.Tables("crawl4").Rows.Add(newRow)
            da.Update(ds, "crawl4")
            MsgBox("New Record added to the Database")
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
            ' Clearing first keeps Fill from adding the rows a second time beside those already
            ' held, so the table again matches the database.
            ds.Tables("crawl4").Clear()
            da.Fill(ds, "crawl4")
            MaxRows = ds.Tables("crawl4").Rows.Count
            ' inc points at the last row, e.g. 4 rows before the insert gives MaxRows 5 and inc 4.
            ' NavigateRecords is not called, so the fields keep their current values.
            inc = MaxRows - 1
            Label2.Text = MaxRows
            con.Close()

        ElseIf inc <> -1 Then
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            Dim newRow As DataRow = ds.Tables("crawl4").NewRow
            newRow.Item("FirstName") = txtbn1.Text
            newRow.Item("Surname") = bnpos.Text
            newRow.Item("Address1") = txtcn2.Text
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
            ds.Tables("crawl4").Rows.Add(newRow)
            da.Update(ds, "crawl4")
            MsgBox("New Record added to the Database")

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
            Label2.Text = MaxRows
            con.Close()
        End If
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate2.Click
        ' The builder must exist before da.Update. Only columns 1 and 3 of the current row are
        ' written back.
        If inc < 0 OrElse inc >= MaxRows Then
            MsgBox("No More Rows")
            Exit Sub
        End If
        Dim cb As New OleDb.OleDbCommandBuilder(da)
        ds.Tables("crawl4").Rows(inc).Item(1) = txtbn1.Text
        ds.Tables("crawl4").Rows(inc).Item(3) = txtcn2.Text
        da.Update(ds, "crawl4")
        MsgBox("Data updated")
    End Sub

    ''' <summary>
    ''' Restores the normal button state and returns to row 0; the two entry boxes are not refreshed
    ''' by NavigateRecords and keep whatever was typed.
    ''' </summary>
    Private Sub cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel.Click
        btnCommit2.Enabled = False
        btnAddNew2.Enabled = True
        btnUpdate2.Enabled = True
        btnDelete2.Enabled = True
        inc = 0
        NavigateRecords()
        Label9.Text = inc + 1
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete2.Click
        Dim result As Integer
        ' The builder lets Update generate the DELETE statement for the row marked below.
        Dim cb As New OleDb.OleDbCommandBuilder(da)

        result = MessageBox.Show("Do you really want to Delete this Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

        ' Only No cancels; any other result goes on to delete.
        If result = DialogResult.No Then

            Exit Sub
        Else
            If (MaxRows = "0") Then
                MsgBox("No More Rows")
            Else
                ' Delete only marks the row, and Update sends it to the database, after which the
                ' row leaves Rows, so MaxRows is lowered by hand to match. inc returns to 0 so it
                ' names an existing row; deleting the only record leaves MaxRows 0, and
                ' NavigateRecords then shows "No More Rows".
                ds.Tables("crawl4").Rows(inc).Delete()
                MaxRows = MaxRows - 1
                inc = 0
                da.Update(ds, "crawl4")
                NavigateRecords()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Refreshes the count in Label10, which commit and delete do not update themselves; commit
    ''' writes it to Label2.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Label10.Text = MaxRows
    End Sub

    ''' <summary>
    ''' Clicking an entry box empties it, so typing replaces the 0 placed there by add.
    ''' </summary>
    Private Sub txtbn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbn1.Click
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
    ''' Same stepping as Button3, one row back and stopping at row 0.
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
    ''' Same stepping as Button4, one row forward and stopping at MaxRows - 1.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If inc <> (MaxRows - 1) Then
            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1
        Else
            MsgBox("No More Rows")
        End If
    End Sub

    ''' <summary>
    ''' Same as Button5, jumping to the last row.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If inc <> (MaxRows - 1) Then
            inc = MaxRows - 1
            NavigateRecords()
            Label9.Text = inc + 1
        End If
    End Sub

    ''' <summary>
    ''' With rows present this goes to the first record. With none, after loading an empty table,
    ''' inc is -1, which equals MaxRows - 1, so only the message appears.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If MaxRows = "0" Then
            MsgBox("No file")
            If inc <> (MaxRows - 1) Then
                inc = inc + 1
                NavigateRecords()
                Label9.Text = inc + 1
            End If
        Else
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
