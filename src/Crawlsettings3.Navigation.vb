' Loads two text files into list boxes, fills an in-memory table from the tblContacts table of an
' Access database, and shows one row at a time in the form's text boxes. The shared fields carry
' state between handlers: ds holds the rows, da fills them and later writes changes back, MaxRows
' caches the row count and inc is the zero-based index of the shown row. Each navigation handler
' first changes inc and then calls NavigateRecords, so inc must stay within 0 to MaxRows - 1
' whenever MaxRows is nonzero. Add, update and delete handlers change ds and then push the changes
' with da.Update.
Imports System.Data.OleDb
Imports System.IO
Partial Public Class Crawlsettings3
    Inherits System.Windows.Forms.Form

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sre As StreamReader = New StreamReader("D:\channelHD\data\datapos3.txt")
        ' Lines are read until Peek returns -1 at end of stream, and each line becomes one list
        ' item.
        While sre.Peek() > -1
            ListBox1.Items.Add(sre.ReadLine())
        End While
        sre.Close()
        Dim sre1 As StreamReader = New StreamReader("D:\channelHD\Lsizebanner Rolling Time\rolltime.txt")
        While sre1.Peek() > -1
            ListBox2.Items.Add(sre1.ReadLine())
        End While
        sre1.Close()

        ' Selects the first rolling-time entry as the default choice.
        ListBox2.SelectedIndex = "0"
        '------------------------------------------------------------------------------------
        dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
        dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
        con.ConnectionString = dbProvider & dbSource
        con.Open()

        ' The adapter keeps this select statement, and later command builders derive their insert,
        ' update and delete commands from it, so da must stay the adapter that filled ds.
        sql = "select * from tblContacts"
        da = New OleDb.OleDbDataAdapter(sql, con)

        da.Fill(ds, "crawl3")
        con.Close()
        '----------------------------------------------------------------

        MaxRows = ds.Tables("crawl3").Rows.Count
        ' inc starts at -1, meaning no row is shown yet; when rows exist, the branch below moves
        ' it to the first row.
        inc = -1

        Label10.Text = MaxRows
        ' With an empty table only adding stays enabled, because the other buttons would index a
        ' row that does not exist.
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
            ' Label9 shows a one-based position, so inc 0 displays 1.
            Label9.Text = inc + 1

        End If
    End Sub

    ''' <summary>
    ''' Copies the row at inc into the text boxes by column ordinal, leaving columns 0 and 9
    ''' unshown. Callers set inc first; when MaxRows is zero, only a message appears.
    ''' </summary>
    Private Sub NavigateRecords()

        If MaxRows = "0" Then
            MsgBox("No More Rows")

        Else
            ' Convert.ToString turns a DBNull value into an empty string, so null columns show as
            ' blank boxes.
            txtbn.Text = Convert.ToString(ds.Tables("crawl3").Rows(inc).Item(1))
            bnpos.Text = Convert.ToString(ds.Tables("crawl3").Rows(inc).Item(2))
            txtcn.Text = Convert.ToString(ds.Tables("crawl3").Rows(inc).Item(3))
            cnpos.Text = Convert.ToString(ds.Tables("crawl3").Rows(inc).Item(4))
            txtsc.Text = Convert.ToString(ds.Tables("crawl3").Rows(inc).Item(5))
            scpos.Text = Convert.ToString(ds.Tables("crawl3").Rows(inc).Item(6))
            txtlg1.Text = Convert.ToString(ds.Tables("crawl3").Rows(inc).Item(7))
            lg1pos.Text = Convert.ToString(ds.Tables("crawl3").Rows(inc).Item(8))
            txtlg2.Text = Convert.ToString(ds.Tables("crawl3").Rows(inc).Item(10))
            lg2pos.Text = Convert.ToString(ds.Tables("crawl3").Rows(inc).Item(11))
            txtcsw.Text = Convert.ToString(ds.Tables("crawl3").Rows(inc).Item(12))
            txtcsh.Text = Convert.ToString(ds.Tables("crawl3").Rows(inc).Item(13))
            txtcsa.Text = Convert.ToString(ds.Tables("crawl3").Rows(inc).Item(14))
            speed.Text = Convert.ToString(ds.Tables("crawl3").Rows(inc).Item(15))
            bnpos1.Text = Convert.ToString(ds.Tables("crawl3").Rows(inc).Item(16))
            autopos.Text = Convert.ToString(ds.Tables("crawl3").Rows(inc).Item(17))
            bit.Text = Convert.ToString(ds.Tables("crawl3").Rows(inc).Item(18))
            txtmstyle.Text = Convert.ToString(ds.Tables("crawl3").Rows(inc).Item(19))
            txttrans.Text = Convert.ToString(ds.Tables("crawl3").Rows(inc).Item(20))
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Stops at the last row: with 5 rows, inc 4 equals MaxRows - 1, so the message appears
        ' instead of moving past the end.
        If inc <> MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1
        Else
            MsgBox("No More Rows")
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' inc 0 is the first row, so moving back is refused there.
        If inc > 0 Then
            inc = inc - 1
            NavigateRecords()
            Label9.Text = inc + 1

        Else
            MsgBox("First Record")
        End If
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If inc <> MaxRows - 1 Then
            inc = MaxRows - 1
            NavigateRecords()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If inc <> 0 Then
            inc = 0
            NavigateRecords()
        End If
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows the last row before entering add mode, then swaps the button states so that commit
        ' is the only action until commit or cancel restores them.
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

    Private Sub btnCommit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MaxRows = "0" Then

            ' The command builder attaches to da so that da.Update can generate the INSERT for the
            ' new row; only FirstName is set, and the other columns keep their defaults or null.
            Dim custCB As OleDbCommandBuilder = New OleDbCommandBuilder(da)
            Dim workRow As DataRow = ds.Tables("crawl3").NewRow
            workRow.Item("FirstName") = txtbn1.Text
            ds.Tables("crawl3").Rows.Add(workRow)
            ' Sends the added row to the database and marks it unchanged in ds.
            da.Update(ds, "crawl3")
            MsgBox("New Record added to the Database")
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
            ' The count comes from the in-memory table, which now includes the added row, so for
            ' example 0 becomes 1; the connection plays no part in this count.
            MaxRows = ds.Tables("crawl3").Rows.Count
            Label2.Text = MaxRows
            con.Close()

        ElseIf inc <> -1 Then
            Dim custCB As OleDbCommandBuilder = New OleDbCommandBuilder(da)
            Dim workRow As DataRow = ds.Tables("crawl3").NewRow
            workRow.Item("FirstName") = txtbn1.Text
            ds.Tables("crawl3").Rows.Add(workRow)
            da.Update(ds, "crawl3")
            MsgBox("New Record added to the Database")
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
            MaxRows = ds.Tables("crawl3").Rows.Count
            Label2.Text = MaxRows
            con.Close()
        End If
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim custCB As OleDbCommandBuilder = New OleDbCommandBuilder(da)

        ' Writes the two edit boxes into columns 1 and 2 of the current row. The change lives only
        ' in ds until da.Update sends it, using the UPDATE the builder above generates.
        ds.Tables("crawl3").Rows(inc).Item(1) = txtbn1.Text
        ds.Tables("crawl3").Rows(inc).Item(2) = txtcn2.Text
        da.Update(ds, "crawl3")
        MsgBox("Data updated")
    End Sub


    Private Sub cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        btnCommit2.Enabled = False
        btnAddNew2.Enabled = True
        btnUpdate2.Enabled = True
        btnDelete2.Enabled = True
        ' Leaving add mode returns the view to the first row.
        inc = 0
        NavigateRecords()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim custCB As OleDbCommandBuilder = New OleDbCommandBuilder(da)
        ' Choosing No does nothing; with YesNo buttons, the only other answer is Yes, which goes
        ' on to delete.
        If MessageBox.Show("Do you really want to Delete this Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then
        Else
            If MaxRows = "0" Then
                MsgBox("No More Rows")
            Else
                ' Delete only marks the row; da.Update then sends the DELETE and drops the row
                ' from the table, and MaxRows is lowered by hand to match. The view returns to the
                ' first row, and if no rows remain, NavigateRecords only shows its message.
                ds.Tables("crawl3").Rows(inc).Delete()
                MaxRows = MaxRows - 1
                inc = 0
                da.Update(ds, "crawl3")
                NavigateRecords()
            End If
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Refreshes the count label from the cached MaxRows rather than from the table.
        Label10.Text = MaxRows
    End Sub

    Private Sub txtbn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Clicking this box clears the edit box txtbn1 so a new value can be typed.
        txtbn1.Clear()
    End Sub

    Private Sub txtbn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtcn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Also clears txtbn1, not a box of its own.
        txtbn1.Clear()
    End Sub

    Private Sub txtcn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Moves to the previous row and keeps Label9 in step, refusing at the first row.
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
    ''' Moves to the next row and keeps Label9 in step, refusing at the last row.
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
    ''' Jumps to the last row; with 5 rows, inc becomes 4 and Label9 shows 5.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If inc <> MaxRows - 1 Then

            inc = MaxRows - 1
            NavigateRecords()
            Label9.Text = inc + 1
        End If
    End Sub

    ''' <summary>
    ''' When rows exist and another row is shown, this jumps back to the first row.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If MaxRows = "0" Then

            MsgBox("No file")

            If inc <> MaxRows - 1 Then
                inc = inc + 1
                NavigateRecords()
                Label9.Text = inc + 1
            End If

        ElseIf inc <> 0 Then

            inc = 0
            NavigateRecords()
            Label9.Text = inc + 1
        End If
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
