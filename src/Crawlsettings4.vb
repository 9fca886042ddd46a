' Browses, adds and edits rows of tblContacts in an Access database through a DataSet table named
' crawl4, and loads position lists from text files into three list boxes. Load fills the table
' once. A shared cursor inc (-1 when the table is empty, otherwise a 0-based row index) and the
' row count MaxRows then drive every navigation handler, and each handler calls NavigateRecords to
' copy the cursor row into the fields. Adding takes two steps: btnAddNew2 moves to the last row
' and arms btnCommit2, then the commit builds a new row from the shown fields, writes it through
' the adapter and reads the table again.
Imports System.IO
Imports System.Data.OleDb

Partial Public Class Crawlsettings4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The controls are declared WithEvents so that the Handles clauses below can bind to their
    ''' events.
    ''' </summary>
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents datapos As System.Windows.Forms.TextBox
    Friend WithEvents bit As System.Windows.Forms.ComboBox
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
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents PictureBox9 As System.Windows.Forms.Panel
    Friend WithEvents Pic As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents AxWindowsMediaPlayer2 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents AxWindowsMediaPlayer3 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents banner As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents compname As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Timer12 As System.Windows.Forms.Timer

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        banner.Height = 140
        banner.Width = 1280
        ' Each line of the file becomes one list item in file order, and Peek returning -1 ends
        ' the loop at end of file.
        Dim sr4 As StreamReader = New StreamReader("D:\channelHD\data\datapos4.txt")
        Do While sr4.Peek() > -1
            ListBox1.Items.Add(sr4.ReadLine())
        Loop
        sr4.Close()


        'batch text Connection
        dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
        dbSource = "data Source= D:\channelHD\Data\crawl4.mdb"
        con.ConnectionString = dbProvider & dbSource
        ' The connection is opened only for the Fill below and closed right after it.
        con.Open()

        sql = "select * from tblContacts"
        da = New OleDbDataAdapter(sql, con)

        Dim sr51 As StreamReader = New StreamReader("D:\channelHD\emercrawlpos\crawlposL1.txt")
        Do While sr51.Peek() > -1
            ListBox2.Items.Add(sr51.ReadLine())
        Loop
        sr51.Close()
        ' The string "0" is converted to index 0, so the file must have given at least one line or
        ' setting the index fails.
        ListBox2.SelectedIndex = "0"
        Dim sr53 As StreamReader = New StreamReader("D:\channelHD\emercrawlpos\crawlposT1.txt")
        Do While sr53.Peek() > -1
            ListBox3.Items.Add(sr53.ReadLine())
        Loop
        sr53.Close()
        ListBox3.SelectedIndex = "0"

        da.Fill(ds, "crawl4")
        con.Close()
        MaxRows = ds.Tables("crawl4").Rows.Count
        ' inc starts at -1 so that the check below always moves to row 0 when rows exist. For
        ' example, with 5 rows inc becomes 0 and Label9 shows 1.
        inc = -1
        Label10.Text = MaxRows

        ' With an empty table only adding stays available, because every other button depends on a
        ' current row.
        If MaxRows = 0 Then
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
            If Not inc = 0 Then
                inc = 0
                NavigateRecords()
                Label9.Text = inc + 1
            End If
        End If

    End Sub

    ''' <summary>
    ''' Shows row inc by column position, so the column order of tblContacts matters. Columns 0 and
    ''' 9 are not shown. A null column is shown as empty text.
    ''' </summary>
    Private Sub NavigateRecords()
        ' A non-empty table is assumed to have inc already inside 0 to MaxRows - 1. The callers
        ' set it before calling.
        If MaxRows = 0 Then
            MsgBox("No More Rows")
        Else
            txtbn.Text = CellText(ds.Tables("crawl4").Rows(inc).Item(1))
            bnpos.Text = CellText(ds.Tables("crawl4").Rows(inc).Item(2))
            txtcn.Text = CellText(ds.Tables("crawl4").Rows(inc).Item(3))
            cnpos.Text = CellText(ds.Tables("crawl4").Rows(inc).Item(4))
            txtsc.Text = CellText(ds.Tables("crawl4").Rows(inc).Item(5))
            scpos.Text = CellText(ds.Tables("crawl4").Rows(inc).Item(6))
            txtlg1.Text = CellText(ds.Tables("crawl4").Rows(inc).Item(7))
            lg1pos.Text = CellText(ds.Tables("crawl4").Rows(inc).Item(8))
            txtlg2.Text = CellText(ds.Tables("crawl4").Rows(inc).Item(10))
            lg2pos.Text = CellText(ds.Tables("crawl4").Rows(inc).Item(11))
            txtcsw.Text = CellText(ds.Tables("crawl4").Rows(inc).Item(12))
            txtcsh.Text = CellText(ds.Tables("crawl4").Rows(inc).Item(13))
            txtcsa.Text = CellText(ds.Tables("crawl4").Rows(inc).Item(14))
            speed.Text = CellText(ds.Tables("crawl4").Rows(inc).Item(15))
            bnpos1.Text = CellText(ds.Tables("crawl4").Rows(inc).Item(16))
            autopos.Text = CellText(ds.Tables("crawl4").Rows(inc).Item(17))
            bit.Text = CellText(ds.Tables("crawl4").Rows(inc).Item(18))
            txtmstyle.Text = CellText(ds.Tables("crawl4").Rows(inc).Item(19))
            txttrans.Text = CellText(ds.Tables("crawl4").Rows(inc).Item(20))



        End If
    End Sub

    ''' <summary>
    ''' A DBNull cell becomes "" and any other value goes through CStr, so a numeric cell of 12
    ''' shows as "12".
    ''' </summary>
    Private Function CellText(ByVal value As Object) As String
        If IsDBNull(value) Then Return ""
        Return CStr(value)
    End Function

    ''' <summary>
    ''' Label9 shows inc + 1 as a 1-based position. With 5 rows and inc 4 the message appears. With
    ''' inc 2 the cursor moves to 3 and the label reads 4. An empty table has inc -1 = MaxRows - 1,
    ''' so it also gets the message.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'display next
        If inc <> MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1
        Else
            MsgBox("No More Rows")
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'back button
        If inc > 0 Then
            inc = inc - 1
            NavigateRecords()
            Label9.Text = inc + 1
        Else
            MsgBox("First Record")
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'last
        If Not inc = MaxRows - 1 Then
            inc = MaxRows - 1
            NavigateRecords()
            Label9.Text = inc + 1
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'first
        If Not inc = 0 Then
            inc = 0
            NavigateRecords()
            Label9.Text = inc + 1
        End If

    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew2.Click
        ' Moving to the last row means the commit copies that row's shown fields into the new
        ' record. Only the two boxes set below differ.
        If Not inc = MaxRows - 1 Then
            inc = MaxRows - 1
            NavigateRecords()

        End If
        btnCommit2.Enabled = True
        btnAddNew2.Enabled = False
        btnUpdate2.Enabled = False
        btnDelete2.Enabled = False

        ' The Integer 0 is converted to the text "0" for both boxes.
        txtbn1.Text = 0
        txtcn2.Text = 0

    End Sub

    Private Sub btnCommit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCommit2.Click

        ' The two branches run the same steps. When rows exist but inc is -1, neither branch runs
        ' and nothing is saved.
        If MaxRows = 0 Then
            ' Creating the command builder attaches it to da, so da.Update can generate the INSERT
            ' for the added row. The variable itself is never read.
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            Dim newr As DataRow = ds.Tables("crawl4").NewRow
            ' The two boxes give FirstName and Address1, the shown record's fields the other columns.
            newr("FirstName") = txtbn1.Text
            newr("Surname") = bnpos.Text
            newr("Address1") = txtcn2.Text
            newr("Address2") = cnpos.Text
            newr("Address3") = txtsc.Text
            newr("Postcode") = scpos.Text
            newr("Phone") = txtlg1.Text
            newr("Email") = lg1pos.Text
            newr("ex1") = txtlg2.Text
            newr("ex2") = lg2pos.Text
            newr("ex3") = txtcsw.Text
            newr("ex4") = txtcsh.Text
            newr("ex5") = txtcsa.Text
            newr("ex6") = speed.Text
            newr("ex7") = bnpos1.Text
            newr("ex8") = autopos.Text
            newr("ex9") = bit.Text
            newr("ex10") = txtmstyle.Text
            newr("ex11") = txttrans.Text
            ds.Tables("crawl4").Rows.Add(newr)
            ' Update sends only rows whose state is Added, which here is the one new row.
            da.Update(ds, "crawl4")
            MsgBox("New Record added to the Database")


            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl4.mdb"
            ' ConnectionString can be set only while the connection is closed. da.Update has
            ' already returned the connection to closed, since it was closed before the call.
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
            ' Without Clear, Fill would append the read rows beside the ones already held, and
            ' every row would be counted twice.
            ds.Tables("crawl4").Clear()
            da.Fill(ds, "crawl4")
            ' The count comes from the table as read again, which holds the new row. For example,
            ' 5 rows plus 1 gives MaxRows 6.
            MaxRows = ds.Tables("crawl4").Rows.Count
            ' The cursor moves to the last reread row. NavigateRecords is not called, so the
            ' fields still show the values just saved.
            inc = MaxRows - 1
            Label2.Text = MaxRows
            con.Close()

        ElseIf Not inc = -1 Then

            Dim cb As New OleDb.OleDbCommandBuilder(da)
            Dim newr As DataRow = ds.Tables("crawl4").NewRow
            newr("FirstName") = txtbn1.Text
            newr("Surname") = bnpos.Text
            newr("Address1") = txtcn2.Text
            newr("Address2") = cnpos.Text
            newr("Address3") = txtsc.Text
            newr("Postcode") = scpos.Text
            newr("Phone") = txtlg1.Text
            newr("Email") = lg1pos.Text
            newr("ex1") = txtlg2.Text
            newr("ex2") = lg2pos.Text
            newr("ex3") = txtcsw.Text
            newr("ex4") = txtcsh.Text
            newr("ex5") = txtcsa.Text
            newr("ex6") = speed.Text
            newr("ex7") = bnpos1.Text
            newr("ex8") = autopos.Text
            newr("ex9") = bit.Text
            newr("ex10") = txtmstyle.Text
            newr("ex11") = txttrans.Text
            ds.Tables("crawl4").Rows.Add(newr)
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

    ''' <summary>
    ''' The guard rejects a cursor outside the table. For example, with 3 rows an inc of 3 or -1
    ''' shows the message and writes nothing.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate2.Click
        If inc < 0 OrElse inc >= MaxRows Then
            MsgBox("No More Rows")
            Exit Sub
        End If
        Dim cb As New OleDb.OleDbCommandBuilder(da)
        ' Only columns 1 and 3 change. The commit writes the same two boxes to FirstName and
        ' Address1 by name, so the two handlers agree only while those names sit at positions 1
        ' and 3.
        ds.Tables("crawl4").Rows(inc).Item(1) = txtbn1.Text
        ds.Tables("crawl4").Rows(inc).Item(3) = txtcn2.Text

        ' The builder can form the UPDATE only if the select over tblContacts returns a primary
        ' key or unique column, and the update is then sent for the one modified row.
        da.Update(ds, "crawl4")

        MsgBox("Data updated")

    End Sub

    ''' <summary>
    ''' No row is added to the DataSet before the commit, so cancelling only restores the buttons
    ''' and shows row 0 again. txtbn1 and txtcn2 keep their "0".
    ''' </summary>
    Private Sub cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel.Click
        btnCommit2.Enabled = False
        btnAddNew2.Enabled = True
        btnUpdate2.Enabled = True
        btnDelete2.Enabled = True
        inc = 0
        NavigateRecords()
    End Sub

End Class
