' Saves the editor's text and combo values as a new AddressBook row through an OleDb data adapter,
' then reloads the table and resets the record counter and button states. It also pushes two
' edited text values into the crawl1 form's list boxes and writes every list item to text files,
' and slides the window off the left edge and back with a pair of timers. Button21_Click relies on
' the form-level ds, da, con, MaxRows and inc, and it leaves inc pointing at the last row after
' each reload. The file-writing handlers share one pattern: they step SelectedIndex through a list
' until setting it past the end throws, then close the writer in the Catch. Timer10 runs first and
' starts Timer11, and Timer11 hands over to Timer6.
Partial Public Class Crawlsettings1
    Inherits System.Windows.Forms.Form

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' MaxRows holds a row count, so comparing it with the string "0" matches an empty table.
        ' Otherwise the insert runs only when inc is not -1, and when neither holds the click does
        ' nothing. Both branches perform the same insert and reload.
        If MaxRows = "0" Then
            ' Creating the builder on da lets da.Update generate the INSERT command from the
            ' adapter's select command; the variable itself is never read.
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            ' NewRow only builds a row with the table's schema; the row is not part of the table
            ' until Rows.Add below.
            Dim dr As DataRow = ds.Tables("AddressBook").NewRow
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
            ' Rows.Add marks the row as Added, so the following Update sends it, along with any
            ' other pending changes in the table, to the database.
            ds.Tables("AddressBook").Rows.Add(dr)
            da.Update(ds, "AddressBook")
            MsgBox("New File added Succesfully")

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
            ' Clearing first stops Fill from adding the reloaded rows alongside those already
            ' held, so Rows.Count reflects the database after the insert.
            ds.Tables("AddressBook").Clear()
            da.Fill(ds, "AddressBook")
            ' MaxRows becomes the new count and inc the last index, which makes the new row
            ' current. With 4 rows before the click, Fill returns 5, so MaxRows = 5 and inc = 4.
            MaxRows = ds.Tables("AddressBook").Rows.Count
            inc = MaxRows - 1
            Label10.Text = MaxRows
            Label9.Text = MaxRows
            con.Close()

            ' With the insert committed, the commit button is disabled and adding a new record
            ' stays available, while update, edit and delete are switched off and the numbered
            ' buttons are re-enabled.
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

            ' Same steps as the first branch, reached when the table already had rows and a record
            ' position is set.
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            Dim dr As DataRow = ds.Tables("AddressBook").NewRow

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
            ds.Tables("AddressBook").Rows.Add(dr)
            da.Update(ds, "AddressBook")
            MsgBox("New File added Succesfully")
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
    ''' <summary>
    ''' Slides the form left 100 pixels per tick until its right edge is off screen, at Left =
    ''' -Width. With Width 400 starting at 0, four ticks reach -400; the next tick fails the test,
    ''' pins Left there and starts Timer11.
    ''' </summary>
    Private Sub Timer10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer10.Tick
        If Me.Left > 0 - Me.Width Then
            ' Interval 1 asks for the shortest timer delay, so the slide runs as fast as the timer
            ' allows.
            Timer10.Interval = 1
            Me.Left = Me.Left - 100
        Else
            Me.Left = 0 - Me.Width
            Timer11.Enabled = True
            Timer10.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Brings the form back 50 pixels per tick; from -400 that takes eight ticks to reach 0. The
    ''' Else branch snaps Left to exactly 0, which also clamps any overshoot when the width is not a
    ''' multiple of 50. It then enables Timer6 and stops this timer.
    ''' </summary>
    Private Sub Timer11_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer11.Tick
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
    ''' Copies TextBox2 and TextBox3 into crawl1's Label18 and Label19, replaces crawl1's ListBox2
    ''' and ListBox3 contents with just those two values, and rewrites the two crawlpos files from
    ''' those lists.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        crawl1.Label18.Text = TextBox2.Text
        crawl1.Label19.Text = TextBox3.Text
        crawl1.ListBox2.Items.Clear()
        crawl1.ListBox3.Items.Clear()
        crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
        crawl1.ListBox3.Items.Add(crawl1.Label19.Text)
        ' This local inc hides the shared record counter, so the loop leaves Button21_Click's
        ' record position untouched.
        Dim inc As Integer = -1
        Dim ind As Integer
        ' The StreamWriter constructor overwrites the file, so the file ends up holding only the
        ' current list items.
        Dim sw1 As System.IO.StreamWriter = New System.IO.StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
        ind = crawl1.ListBox2.SelectedIndex
        Try
            ' With one item, inc goes from -1 to 0 after item 0 is written; the next pass sets
            ' SelectedIndex to 1, which is out of range and throws. That exception ends the loop,
            ' and the Catch is where the writer is closed and its buffered text flushed to disk.
            Do Until inc = crawl1.ListBox2.Items.Count
                crawl1.ListBox2.SelectedIndex = inc + 1
                sw1.WriteLine(crawl1.ListBox2.SelectedItem)
                inc = inc + 1
            Loop
        Catch ex As Exception : sw1.Close()
            ' ind was read just after the list was cleared and refilled, so it is -1 here and no
            ' item is selected until the next line.
            crawl1.ListBox2.SelectedIndex = ind
        End Try
        ' The string "0" converts to index 0, which selects the single item.
        crawl1.ListBox2.SelectedIndex = "0"


        ' Second pass of the same exception-terminated loop, this time writing ListBox3 into the
        ' T1 file.
        Dim dtnc As Integer = -1
        Dim typ As Integer
        Dim datatype As System.IO.StreamWriter = New System.IO.StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
        typ = crawl1.ListBox3.SelectedIndex

        Try
            Do Until dtnc = crawl1.ListBox3.Items.Count
                crawl1.ListBox3.SelectedIndex = dtnc + 1
                datatype.WriteLine(crawl1.ListBox3.SelectedItem)
                dtnc = dtnc + 1
            Loop
        Catch ex As Exception : datatype.Close()
            crawl1.ListBox3.SelectedIndex = typ
        End Try
        crawl1.ListBox3.SelectedIndex = "0"
        MsgBox("Crawler Updated")
        Button17.Enabled = True
    End Sub

    ''' <summary>
    ''' Switches to PlayControl: that form is shown first, then this form is closed.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        PlayControl.Show()
        Me.Close()
    End Sub


    ''' <summary>
    ''' Does everything Button22_Click does, but first writes every item of crawl1's ListBox1 to
    ''' datapos.txt. At the end it restarts crawl1 and enables its Timer8 instead of re-enabling
    ''' Button17.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click



        Dim inc As Integer = -1
        Dim ind As Integer
        Dim swr As System.IO.StreamWriter = New System.IO.StreamWriter("D:\channelHD\data\datapos.txt")
        ind = crawl1.ListBox1.SelectedIndex

        ' ListBox1 is not cleared first, so all its existing items are written, using the same
        ' loop that ends when the index runs past the last item.
        Try
            Do Until inc = crawl1.ListBox1.Items.Count
                crawl1.ListBox1.SelectedIndex = inc + 1
                swr.WriteLine(crawl1.ListBox1.SelectedItem)
                inc = inc + 1
            Loop
        Catch ex As Exception : swr.Close()
            crawl1.ListBox1.SelectedIndex = ind
        End Try

        crawl1.Label18.Text = TextBox2.Text
        crawl1.Label19.Text = TextBox3.Text
        crawl1.ListBox2.Items.Clear()
        crawl1.ListBox3.Items.Clear()
        crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
        crawl1.ListBox3.Items.Add(crawl1.Label19.Text)

        ' inc2 and inc3 are separate counters, so each loop starts again at -1.
        Dim inc2 As Integer = -1
        Dim ind2 As Integer
        Dim sw1 As System.IO.StreamWriter = New System.IO.StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
        ind2 = crawl1.ListBox2.SelectedIndex
        Try
            Do Until inc2 = crawl1.ListBox2.Items.Count
                crawl1.ListBox2.SelectedIndex = inc2 + 1
                sw1.WriteLine(crawl1.ListBox2.SelectedItem)
                inc2 = inc2 + 1
            Loop
        Catch ex As Exception : sw1.Close()
            crawl1.ListBox2.SelectedIndex = ind2
        End Try
        crawl1.ListBox2.SelectedIndex = "0"

        Dim inc3 As Integer = -1
        Dim ind3 As Integer

        Dim sw3 As System.IO.StreamWriter = New System.IO.StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
        ind3 = crawl1.ListBox3.SelectedIndex

        Try
            Do Until inc3 = crawl1.ListBox3.Items.Count
                crawl1.ListBox3.SelectedIndex = inc3 + 1
                sw3.WriteLine(crawl1.ListBox3.SelectedItem)
                inc3 = inc3 + 1
            Loop
        Catch ex As Exception : sw3.Close()
            crawl1.ListBox3.SelectedIndex = ind3
        End Try

        crawl1.ListBox3.SelectedIndex = "0"
        MsgBox("Crawler Updated")
        ' crawl1 is closed and shown again only after all three files are written, and Timer8 is
        ' then started on the form that is showing.
        crawl1.Close()
        crawl1.Show()
        crawl1.Timer8.Enabled = True
    End Sub

    Private Sub Timer9_Tick(sender As System.Object, e As System.EventArgs) Handles Timer9.Tick

    End Sub


    ''' <summary>
    ''' Selecting an entry in this form's ListBox2 loads it into TextBox2, which Button22_Click and
    ''' Button23_Click then copy to crawl1.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox2.SelectedIndexChanged
        TextBox2.Text = ListBox2.Text
    End Sub

    ''' <summary>
    ''' Selecting an entry in ListBox3 loads it into TextBox3, the source for crawl1's Label19 and
    ''' the T1 file.
    ''' </summary>
    Private Sub ListBox3_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        TextBox3.Text = ListBox3.Text

    End Sub

    Private Sub TextBox3_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox3.TextChanged

    End Sub

    Private Sub speed_SelectedIndexChanged_1(sender As System.Object, e As System.EventArgs) Handles speed.SelectedIndexChanged

    End Sub

    Private Sub compname_Enter(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub banner_Enter_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub banner_Enter_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AxShockwaveFlash2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub compname_Enter_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    ''' <summary>
    ''' Despite its name, this empty handler is attached to PictureBox9.Paint.
    ''' </summary>
    Private Sub Panel1_Paint_1(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBox9.Paint

    End Sub

    Private Sub compname_Enter_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AxShockwaveFlash2_Enter_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Pic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub banner_Enter_3(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AxShockwaveFlash3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AxShockwaveFlash3_Enter_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Pic_Click_1(sender As System.Object, e As System.EventArgs) Handles Pic.Click

    End Sub

    ''' <summary>
    ''' Runs once: it mutes banner, compname and both AxWindowsMediaPlayer controls, then disables
    ''' itself so later ticks do nothing.
    ''' </summary>
    Private Sub Timer12_Tick(sender As System.Object, e As System.EventArgs) Handles Timer12.Tick
        banner.settings.mute = True
        compname.settings.mute = True
        AxWindowsMediaPlayer2.settings.mute = True
        AxWindowsMediaPlayer3.settings.mute = True
        Timer12.Enabled = False
    End Sub

End Class
