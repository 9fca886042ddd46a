' Adds a record built from the settings controls to the crawl2 table of an Access database, slides
' this form off and back onto the screen, and writes list box contents and two text boxes out to
' text files for the crawl2 form. Adding goes through the adapter da and data set ds: the row is
' appended in memory, pushed to the database, then the table is cleared and refilled so MaxRows
' and inc point at the last row. Timer10 hands off to Timer11, which hands off to Timer6.
Imports System.Data.OleDb

Partial Public Class Crawlsettings2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both branches run the same steps; the first is taken when MaxRows is zero, the second when
    ''' inc is not -1, so nothing is added when MaxRows is nonzero and inc is -1.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        If MaxRows = "0" Then

            ' Attaching a command builder to da is what supplies the INSERT command that da.Update
            ' needs for the new row, even though cb itself is never read afterwards.
            Dim cb As New OleDbCommandBuilder(da)
            Dim dr As DataRow
            ' The column names do not describe their values: FirstName takes txtbn, Surname takes
            ' bnpos, and ex1 to ex11 take the remaining controls, so changing a pairing changes
            ' what is stored in that column.
            dr = ds.Tables("crawl2").NewRow
            dr.Item("FirstName") = txtbn.Text
            dr.Item("Surname") = bnpos.Text
            dr.Item("Address1") = txtcn.Text
            dr.Item("Address2") = cnpos.Text
            dr.Item("Address3") = txtsc.Text
            dr.Item("Postcode") = scpos.Text
            dr.Item("Phone") = txtlg1.Text
            dr.Item("Email") = lg1pos.Text
            dr.Item("ex1") = txtlg2.Text
            dr.Item("ex2") = lg2pos.Text
            dr.Item("ex3") = txtcsw.Text
            dr.Item("ex4") = txtcsh.Text
            dr.Item("ex5") = txtcsa.Text
            dr.Item("ex6") = speed.Text
            dr.Item("ex7") = bnpos1.Text
            dr.Item("ex8") = autopos.Text
            dr.Item("ex9") = bit.Text
            dr.Item("ex10") = txtmstyle.Text
            dr.Item("ex11") = txttrans.Text

            ds.Tables("crawl2").Rows.Add(dr)

            ' Update sends only rows in the Added state, which here is the single new row; if the
            ' insert fails it throws, and the message and refresh below are not reached.
            da.Update(ds, "crawl2")
            MsgBox("New File added Succesfully")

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
            ' The connection is opened here and closed after the refill, so Fill runs on an open
            ' connection.
            con.Open()

            ' Clearing first makes the refill replace the rows already held instead of adding a
            ' second copy of them.
            ds.Tables("crawl2").Clear()
            da.Fill(ds, "crawl2")
            ' The count comes from the table as read again, which holds the added row.
            MaxRows = ds.Tables("crawl2").Rows.Count
            ' inc is set to the index of the last row, for example 5 rows give MaxRows 5 and inc
            ' 4.
            inc = MaxRows - 1
            Label10.Text = MaxRows
            Label9.Text = MaxRows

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

            ' The same steps as the first branch.
            Dim cb As New OleDbCommandBuilder(da)
            Dim dr As DataRow
            dr = ds.Tables("crawl2").NewRow
            dr.Item("FirstName") = txtbn.Text
            dr.Item("Surname") = bnpos.Text
            dr.Item("Address1") = txtcn.Text
            dr.Item("Address2") = cnpos.Text
            dr.Item("Address3") = txtsc.Text
            dr.Item("Postcode") = scpos.Text
            dr.Item("Phone") = txtlg1.Text
            dr.Item("Email") = lg1pos.Text
            dr.Item("ex1") = txtlg2.Text
            dr.Item("ex2") = lg2pos.Text
            dr.Item("ex3") = txtcsw.Text
            dr.Item("ex4") = txtcsh.Text
            dr.Item("ex5") = txtcsa.Text
            dr.Item("ex6") = speed.Text
            dr.Item("ex7") = bnpos1.Text
            dr.Item("ex8") = autopos.Text
            dr.Item("ex9") = bit.Text
            dr.Item("ex10") = txtmstyle.Text
            dr.Item("ex11") = txttrans.Text
            ds.Tables("crawl2").Rows.Add(dr)

            da.Update(ds, "crawl2")
            MsgBox("New File added Succesfully")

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

            ds.Tables("crawl2").Clear()
            da.Fill(ds, "crawl2")
            MaxRows = ds.Tables("crawl2").Rows.Count
            inc = MaxRows - 1
            Label10.Text = MaxRows
            Label9.Text = MaxRows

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

    Private Sub Timer10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer10.Tick
        ' Each tick moves the form 100 pixels left until it is fully off screen, then pins it at
        ' exactly -Width and starts Timer11; for a width of 800 starting at 0, that takes 8 moving
        ' ticks.
        If Me.Left > -Me.Width Then
            Timer10.Interval = 1
            Me.Left = Me.Left - 100
        Else
            Me.Left = -Me.Width
            Timer11.Enabled = True
            Timer10.Enabled = False
        End If
    End Sub

    Private Sub Timer11_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer11.Tick
        ' Moves the form back 50 pixels per tick; when the distance is not a multiple of 50 the
        ' last step passes 0 for one tick (-30 becomes 20) before being pinned at 0 and handing
        ' off to Timer6.
        If Me.Left < 0 Then
            Timer11.Interval = 1
            Me.Left = Me.Left + 50
        Else
            Me.Left = 0
            Timer6.Enabled = True
            Timer11.Enabled = False
        End If
    End Sub

    Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.Click

    End Sub

    ''' <summary>
    ''' Writes every item of crawl2.ListBox1 to datapos2.txt, then does the same work as Button22,
    ''' then closes and shows crawl2 and starts its Timer8.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Dim j As Integer = -1

        ' StreamWriter opened on a path replaces the file's contents.
        Dim dp As New IO.StreamWriter("D:\channelHD\data\datapos2.txt")
        Dim save As Integer
        save = crawl2.ListBox1.SelectedIndex
        Try
            ' The loop ends only by exception: once j + 1 equals the item count, setting
            ' SelectedIndex out of range throws and control goes to the Catch. For 3 items,
            ' indices 0, 1 and 2 are written and setting index 3 throws; an empty list throws at
            ' once and leaves an empty file.
            While j <> crawl2.ListBox1.Items.Count
                crawl2.ListBox1.SelectedIndex = j + 1
                dp.WriteLine(crawl2.ListBox1.SelectedItem)
                j = j + 1
            End While
        Catch ex As Exception
            ' This is the only place the writer is closed, which flushes the written lines to the
            ' file, and the earlier selection is restored.
            dp.Close()
            crawl2.ListBox1.SelectedIndex = save
        End Try
        'textbox2.text to label
        crawl2.Label18.Text = TextBox2.Text
        crawl2.Label19.Text = TextBox3.Text

        'labels to listbox2 and listbox3
        crawl2.ListBox2.Items.Clear()
        ' Each list box is left holding one item, the current text of TextBox2 or TextBox3.
        crawl2.ListBox3.Items.Clear()
        crawl2.ListBox2.Items.Add(crawl2.Label18.Text)
        crawl2.ListBox3.Items.Add(crawl2.Label19.Text)

        'save listbox2 items to file
        Dim i As Integer = -1
        ' With one item in the list this loop writes one line, then throws when it tries to select
        ' index 1.
        Dim wp As New IO.StreamWriter("D:\channelHD\crawlpos2\crawlposL1.txt")
        Dim save1 As Integer
        save1 = crawl2.ListBox2.SelectedIndex
        Try
            While i <> crawl2.ListBox2.Items.Count
                crawl2.ListBox2.SelectedIndex = i + 1
                wp.WriteLine(crawl2.ListBox2.SelectedItem)
                i = i + 1
            End While
        Catch ex As Exception
            wp.Close()
            crawl2.ListBox2.SelectedIndex = save1
        End Try

        ' The string "0" is converted to index 0, reselecting the single item after the Catch
        ' restored the old selection.
        crawl2.ListBox2.SelectedIndex = "0"

        'save listbox3 items to file
        Dim l As Integer = -1
        Dim wp1 As New IO.StreamWriter("D:\channelHD\crawlpos2\crawlposT1.txt")
        Dim save2 As Integer
        save2 = crawl2.ListBox3.SelectedIndex
        Try
            While l <> crawl2.ListBox3.Items.Count
                crawl2.ListBox3.SelectedIndex = l + 1
                wp1.WriteLine(crawl2.ListBox3.SelectedItem)
                l = l + 1
            End While
        Catch ex As Exception
            wp1.Close()
            crawl2.ListBox3.SelectedIndex = save2
        End Try
        crawl2.ListBox3.SelectedIndex = "0"
        MsgBox("Crawler Updated")
        crawl2.Close()
        crawl2.Show()
        crawl2.Timer8.Enabled = True

    End Sub

    ''' <summary>
    ''' Does the same as the second half of Button23, without writing ListBox1 or reopening crawl2,
    ''' and then enables Button17.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        'textbox2.text to label
        crawl2.Label18.Text = TextBox2.Text
        crawl2.Label19.Text = TextBox3.Text

        'labels to listbox2 and listbox3
        crawl2.ListBox2.Items.Clear()
        crawl2.ListBox3.Items.Clear()
        crawl2.ListBox2.Items.Add(crawl2.Label18.Text)
        crawl2.ListBox3.Items.Add(crawl2.Label19.Text)

        'save listbox2 items to file
        Dim i As Integer = -1
        ' Ended by the same out-of-range exception as the loop in Button23, whose Catch closes and
        ' flushes the file.
        Dim wp As New IO.StreamWriter("D:\channelHD\crawlpos2\crawlposL1.txt")
        Dim save As Integer
        save = crawl2.ListBox2.SelectedIndex
        Try
            While i <> crawl2.ListBox2.Items.Count
                crawl2.ListBox2.SelectedIndex = i + 1
                wp.WriteLine(crawl2.ListBox2.SelectedItem)
                i = i + 1
            End While
        Catch ex As Exception
            wp.Close()
            crawl2.ListBox2.SelectedIndex = save
        End Try

        crawl2.ListBox2.SelectedIndex = "0"

        'save listbox3 items to file
        Dim l As Integer = -1
        Dim wp1 As New IO.StreamWriter("D:\channelHD\crawlpos2\crawlposT1.txt")
        Dim save1 As Integer
        save1 = crawl2.ListBox3.SelectedIndex
        Try
            While l <> crawl2.ListBox3.Items.Count
                crawl2.ListBox3.SelectedIndex = l + 1
                wp1.WriteLine(crawl2.ListBox3.SelectedItem)
                l = l + 1
            End While
        Catch ex As Exception
            wp1.Close()
            crawl2.ListBox3.SelectedIndex = save1
        End Try
        crawl2.ListBox3.SelectedIndex = "0"
        MsgBox("Crawler Updated")
        Button17.Enabled = True
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' Shows PlayControl before this form closes.
        PlayControl.Show()
        Me.Close()
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        ' This form's ListBox2, distinct from crawl2.ListBox2, feeds TextBox2, whose text Button22
        ' and Button23 write out.
        TextBox2.Text = ListBox2.Text()

    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        TextBox3.Text = ListBox3.Text()

    End Sub


    ''' <summary>
    ''' Enables Button23, which is then needed to write the files and reopen crawl2.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Button23.Enabled = True
        crawl2.Show()
        crawl2.Timer12.Enabled = True
    End Sub

    Private Sub AxWindowsMediaPlayer2_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AxWindowsMediaPlayer3_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Acts once per enabling: it mutes all four players and then stops itself.
    ''' </summary>
    Private Sub Timer12_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer12.Tick
        banner.settings.mute = True
        compname.settings.mute = True
        AxWindowsMediaPlayer2.settings.mute = True
        AxWindowsMediaPlayer3.settings.mute = True
        Timer12.Enabled = False

    End Sub

    Private Sub CheckBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        autopos.Text = CheckBox1.CheckState
    End Sub

    Private Sub CheckBox1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' The CheckState enum is stored as its numeric text, 0 unchecked, 1 checked or 2
        ' indeterminate, and autopos.Text goes into column ex8 when a record is added.
        autopos.Text = CheckBox1.CheckState
    End Sub
End Class
