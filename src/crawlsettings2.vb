' Edits and browses the rows of an Access table through a form, and fills three list boxes from
' text files on load. Load reads the table into the "crawl2" table of ds through da, sets inc to
' the first row and calls NavigateRecords, which copies that row's columns into the form's
' controls. The navigation buttons move inc and call NavigateRecords again. Add, commit, update
' and delete change ds and push the change to the database with da.Update. inc (the shown row, -1
' for none) and MaxRows (the row count) are shared by every handler and must stay in step with the
' table.
Imports System.IO
Imports System.Data.OleDb
Imports System.Data.SqlClient

Partial Public Class Crawlsettings2
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents datapos1 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Timer8 As System.Windows.Forms.Timer
    Friend WithEvents speed As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents txtmstyle As System.Windows.Forms.TextBox
    Friend WithEvents txttrans As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Timer9 As System.Windows.Forms.Timer
    Friend WithEvents Timer10 As System.Windows.Forms.Timer
    Friend WithEvents Timer11 As System.Windows.Forms.Timer
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents PictureBox9 As System.Windows.Forms.Panel
    Friend WithEvents Pic As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents compname As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents AxWindowsMediaPlayer2 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents AxWindowsMediaPlayer3 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents banner As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Timer12 As System.Windows.Forms.Timer
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Runs in a fixed order: the position list, then the database fill that sets MaxRows and inc,
    ''' then the first row is shown, then the two position lists are filled and selected.
    ''' </summary>
    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        banner.Height = 140
        banner.Width = 1280
        ' Each line of the file becomes one item; Peek returns -1 at end of file, so an empty file
        ' adds nothing, and a missing file throws before the database is read.
        Dim Lines As New IO.StreamReader("D:\channelHD\data\datapos2.txt")
        Do While Lines.Peek > -1
            ListBox1.Items.Add(Lines.ReadLine)
        Loop
        Lines.Close()

        dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
        dbSource = "data Source= D:\channelHD\Data\crawl2.mdb"
        ' The connection is open only around Fill; Fill appends to the "crawl2" table of ds,
        ' creating it on the first call.
        con.ConnectionString = dbProvider & dbSource
        con.Open()
        sql = "select * from tblContacts"
        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "crawl2")
        con.Close()
        MaxRows = ds.Tables("crawl2").Rows.Count
        ' -1 marks that no row is shown yet, so the check below always passes on load.
        inc = -1
        Label10.Text = MaxRows
        ' With an empty table only adding stays enabled, so no handler below is reached through
        ' these buttons with an index into an empty table.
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
            ' inc was just set to -1, so this always runs when rows exist: row 0 is shown and
            ' Label9 shows the 1-based position, e.g. inc 0 gives "1".
            If Not inc = 0 Then
                inc = 0
                NavigateRecords()
                Label9.Text = inc + 1
            End If
        End If

        Dim Lines1 As New IO.StreamReader("D:\channelHD\crawlpos2\crawlposL1.txt")
        Do While Lines1.Peek > -1
            ListBox2.Items.Add(Lines1.ReadLine)
        Loop
        Lines1.Close()
        ' "0" is converted to index 0; if the file had no lines this throws
        ' ArgumentOutOfRangeException.
        ListBox2.SelectedIndex = "0"

        Dim Lines2 As New IO.StreamReader("D:\channelHD\crawlpos2\crawlposT1.txt")
        Do While Lines2.Peek > -1
            ListBox3.Items.Add(Lines2.ReadLine)
        Loop
        Lines2.Close()
        ListBox3.SelectedIndex = "0"


    End Sub


    ''' <summary>
    ''' Copies columns by ordinal from row inc, so inc must be between 0 and MaxRows - 1. Columns 0
    ''' and 9 are not shown. A DBNull column cannot be converted to the Text string and throws.
    ''' </summary>
    Private Sub NavigateRecords()
        If MaxRows = "0" Then
            MsgBox("No More Rows")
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
    ''' <summary>
    ''' Next record. The guard also covers an empty table: with MaxRows 0 and inc -1, MaxRows - 1
    ''' equals inc and only the message appears. With 5 rows and inc 4 it stops at the last row.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Not inc = MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1
        Else
            MsgBox("No More Rows")
        End If
    End Sub

    ''' <summary>
    ''' Previous record; at inc 0 (or -1) it stays put and shows the message.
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
    ''' Last record; when already on it, nothing happens and no message is shown.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If Not inc = MaxRows - 1 Then
            inc = MaxRows - 1
            NavigateRecords()
            Label9.Text = inc + 1
        End If
    End Sub

    ''' <summary>
    ''' First record; silent when already on row 0.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Not inc = 0 Then
            inc = 0
            NavigateRecords()
            Label9.Text = inc + 1
        End If
    End Sub

    ''' <summary>
    ''' Moves to the last row so every field the commit copies holds that row's values, then puts
    ''' the buttons into entry mode. Only the two seeded boxes start at 0 for the new row.
    ''' </summary>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew2.Click
        If Not inc = MaxRows - 1 Then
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
    ''' Both branches run the same steps; the second only needs inc to be a shown row, so with rows
    ''' present and inc at -1 a click does nothing.
    ''' </summary>
    Private Sub btnCommit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCommit2.Click

        If MaxRows = "0" Then
            ' Building cb attaches it to da, which lets da.Update generate the INSERT for the
            ' added row.
            Dim cb As New OleDbCommandBuilder(da)
            Dim dr1 As DataRow
            dr1 = ds.Tables("crawl2").NewRow
            ' The two boxes fill FirstName and Address1. Every other column of the new row takes
            ' the shown record's field.
            dr1("FirstName") = txtbn1.Text
            dr1("Surname") = bnpos.Text
            dr1("Address1") = txtcn2.Text
            dr1("Address2") = cnpos.Text
            dr1("Address3") = txtsc.Text
            dr1("Postcode") = scpos.Text
            dr1("Phone") = txtlg1.Text
            dr1("Email") = lg1pos.Text
            dr1("ex1") = txtlg2.Text
            dr1("ex2") = lg2pos.Text
            dr1("ex3") = txtcsw.Text
            dr1("ex4") = txtcsh.Text
            dr1("ex5") = txtcsa.Text
            dr1("ex6") = speed.Text
            dr1("ex7") = bnpos1.Text
            dr1("ex8") = autopos.Text
            dr1("ex9") = bit.Text
            dr1("ex10") = txtmstyle.Text
            dr1("ex11") = txttrans.Text
            ' The row is added to ds first; Update then sends only rows whose state is Added.
            ds.Tables("crawl2").Rows.Add(dr1)
            da.Update(ds, "crawl2")
            MsgBox("New Record added to the Database")

            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl2.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()
            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl2.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()
            ' The table is cleared before refilling so Fill does not append a second copy of the
            ' rows, and the reload picks up any values the database set for the new row.
            ds.Tables("crawl2").Clear()
            da.Fill(ds, "crawl2")
            MaxRows = ds.Tables("crawl2").Rows.Count
            ' Points inc at the last row, e.g. 6 rows gives inc 5; the controls are not refreshed
            ' here, so they still show what was typed.
            inc = MaxRows - 1
            Label2.Text = MaxRows
            con.Close()

        Else
            If Not inc = -1 Then
                ' Same steps as the empty-table branch above, for a table that already has rows.
                Dim cb As New OleDbCommandBuilder(da)
                Dim dr1 As DataRow
                dr1 = ds.Tables("crawl2").NewRow
                dr1("FirstName") = txtbn1.Text
                dr1("Surname") = bnpos.Text
                dr1("Address1") = txtcn2.Text
                dr1("Address2") = cnpos.Text
                dr1("Address3") = txtsc.Text
                dr1("Postcode") = scpos.Text
                dr1("Phone") = txtlg1.Text
                dr1("Email") = lg1pos.Text
                dr1("ex1") = txtlg2.Text
                dr1("ex2") = lg2pos.Text
                dr1("ex3") = txtcsw.Text
                dr1("ex4") = txtcsh.Text
                dr1("ex5") = txtcsa.Text
                dr1("ex6") = speed.Text
                dr1("ex7") = bnpos1.Text
                dr1("ex8") = autopos.Text
                dr1("ex9") = bit.Text
                dr1("ex10") = txtmstyle.Text
                dr1("ex11") = txttrans.Text
                ds.Tables("crawl2").Rows.Add(dr1)
                da.Update(ds, "crawl2")
                MsgBox("New Record added to the Database")

                dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
                dbSource = "data Source= D:\channelHD\Data\crawl2.mdb"
                con.ConnectionString = dbProvider & dbSource
                con.Close()
                btnCommit2.Enabled = False
                btnAddNew2.Enabled = True
                btnUpdate2.Enabled = True
                btnDelete2.Enabled = True


                dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
                dbSource = "data Source= D:\channelHD\Data\crawl2.mdb"
                con.ConnectionString = dbProvider & dbSource
                con.Open()
                ' Clearing before Fill keeps the table free of duplicated rows after the reload.
                ds.Tables("crawl2").Clear()
                da.Fill(ds, "crawl2")
                MaxRows = ds.Tables("crawl2").Rows.Count
                inc = MaxRows - 1
                Label2.Text = MaxRows
                con.Close()
            End If
        End If

    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate2.Click
        ' Only columns 1 and 3 of the current row are changed before the adapter writes them back.
        If MaxRows = "0" Or inc < 0 Then
            MsgBox("No More Rows")
            Exit Sub
        End If
        ' The builder gives da an UPDATE command; OleDbCommandBuilder can only build one when the
        ' selected table has a primary key.
        Dim cb As New OleDbCommandBuilder(da)
        ds.Tables("crawl2").Rows(inc).Item(1) = txtbn1.Text
        ds.Tables("crawl2").Rows(inc).Item(3) = txtcn2.Text
        da.Update(ds, "crawl2")
        MsgBox("Data updated")
    End Sub

    ''' <summary>
    ''' Leaves entry mode and shows the first row; with an empty table NavigateRecords only shows
    ''' its message.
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
        ' The question is asked even when the table is empty; only after "Yes" is the empty case
        ' checked.
        Dim cb As New OleDbCommandBuilder(da)
        If MessageBox.Show("Do you really want to Delete this Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        If MaxRows = "0" Then
            MsgBox("No More Rows")
        Else
            ' Delete marks the row; Update sends the DELETE and then removes the row from ds, so
            ' afterwards Rows(0) is the next remaining row.
            ds.Tables("crawl2").Rows(inc).Delete()
            ' MaxRows is lowered by hand rather than recounted. Deleting the only row gives 0, so
            ' NavigateRecords shows "No More Rows" instead of reading Rows(0).
            MaxRows = MaxRows - 1
            inc = 0
            da.Update(ds, "crawl2")
            NavigateRecords()
            Label9.Text = inc + 1
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the count label from MaxRows, which add, commit and delete change without touching
    ''' Label10.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Label10.Text = MaxRows

    End Sub


    ''' <summary>
    ''' Clicking clears the box so typing replaces the 0 seeded by add instead of appending to it.
    ''' </summary>
    Private Sub txtbn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbn1.Click
        txtbn1.Clear()
    End Sub

    Private Sub txtbn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbn1.TextChanged

    End Sub

    ''' <summary>
    ''' Same clearing as the first box, for the second value a new or updated row takes.
    ''' </summary>
    Private Sub txtcn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcn2.Click
        txtcn2.Clear()
    End Sub

    Private Sub txtcn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcn2.TextChanged

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Steps back one row exactly as Button3 does; it is disabled on load when the table is empty.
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
End Class
