' Holds the crawl4 settings form's handlers for saving a new record, sliding the form and handing
' list box values to the crawl4 form. Button21 copies the text boxes into a new row of the
' "crawl4" table in the shared DataSet through the data adapter, then reloads the table and resets
' the navigation buttons. Timer10 slides the form off to the left and starts Timer11, which slides
' it back and then starts Timer6. Button22 writes the selected list values to text files before
' closing and reopening crawl4 and starting its Timer13. Button24 and Button26 show crawl4 and
' start its Timer12.
Imports System.Data.OleDb
Imports System.Management
Imports System.IO
Partial Public Class Crawlsettings4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends the text box values as a new row, saves it to the database, reloads the table and
    ''' moves the shared position to the last row.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' When the table already has rows, the Else branch saves the record whatever inc holds.
        ' Both branches write the same control-to-column mapping, so change them together.
        If MaxRows = "0" Then 'If Table is empty
            ' The command builder gives the adapter the insert command that da.Update runs for the
            ' added row.
            Dim cb As New OleDbCommandBuilder(da)
            Dim cm As DataRow = ds.Tables("crawl4").NewRow()
            cm.Item("FirstName") = txtbn.Text
            cm.Item("Surname") = bnpos.Text
            cm.Item("Address1") = txtcn.Text
            cm.Item("Address2") = cnpos.Text
            cm.Item("Address3") = txtsc.Text
            cm.Item("Postcode") = scpos.Text
            cm.Item("Phone") = txtlg1.Text
            cm.Item("Email") = lg1pos.Text
            cm.Item("ex1") = txtlg2.Text
            cm.Item("ex2") = lg2pos.Text
            cm.Item("ex3") = txtcsw.Text
            cm.Item("ex4") = txtcsh.Text
            cm.Item("ex5") = txtcsa.Text
            cm.Item("ex6") = speed.Text
            cm.Item("ex7") = bnpos1.Text
            cm.Item("ex8") = autopos.Text
            cm.Item("ex9") = bit.Text
            cm.Item("ex10") = txtmstyle.Text
            cm.Item("ex11") = txttrans.Text

            ds.Tables("crawl4").Rows.Add(cm)
            ' Update sends only the rows added or changed since the last fill, here the one new
            ' row.
            da.Update(ds, "crawl4")
            MsgBox("New File added Succesfully")
            'Code to show Newly aceepted record on Navigation Section
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl4.mdb"
            con.ConnectionString = dbProvider & dbSource
            ' Only the connection string is set here; the connection is closed, and is reopened
            ' below for the reload.
            con.Close()
            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            'For displaying of last record in File Location
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl4.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()
            ' Clearing first makes Fill reload the table from the database instead of adding its
            ' rows to the ones already held.
            ds.Tables("crawl4").Clear()
            da.Fill(ds, "crawl4")
            MaxRows = ds.Tables("crawl4").Rows.Count
            ' Points the shared position at the last row; for example, with 3 rows before the
            ' save, Fill returns 4, inc becomes 3 and both labels show 4.
            inc = MaxRows - 1
            Label10.Text = MaxRows
            Label9.Text = MaxRows
            con.Close()
            ' Leaves the commit, update, edit and delete buttons off and turns on the add button
            ' and Buttons 7 to 10 and 16 to 19.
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


        Else
            ' Same steps as the branch above, so a change to either branch must be repeated in the
            ' other.
            Dim cb As New OleDbCommandBuilder(da)
            Dim cm As DataRow = ds.Tables("crawl4").NewRow()
            cm.Item("FirstName") = txtbn.Text
            cm.Item("Surname") = bnpos.Text
            cm.Item("Address1") = txtcn.Text
            cm.Item("Address2") = cnpos.Text
            cm.Item("Address3") = txtsc.Text
            cm.Item("Postcode") = scpos.Text
            cm.Item("Phone") = txtlg1.Text
            cm.Item("Email") = lg1pos.Text
            cm.Item("ex1") = txtlg2.Text
            cm.Item("ex2") = lg2pos.Text
            cm.Item("ex3") = txtcsw.Text
            cm.Item("ex4") = txtcsh.Text
            cm.Item("ex5") = txtcsa.Text
            cm.Item("ex6") = speed.Text
            cm.Item("ex7") = bnpos1.Text
            cm.Item("ex8") = autopos.Text
            cm.Item("ex9") = bit.Text
            cm.Item("ex10") = txtmstyle.Text
            cm.Item("ex11") = txttrans.Text
            ds.Tables("crawl4").Rows.Add(cm)
            da.Update(ds, "crawl4")
            MsgBox("New File added Succesfully")

            'Code to show Newly aceepted record on Navigation Section
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl4.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()
            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True

            'For displaying of last record in File Location
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl4.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()
            ds.Tables("crawl4").Clear()
            da.Fill(ds, "crawl4")
            MaxRows = ds.Tables("crawl4").Rows.Count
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
    ''' Slides the form left by 100 pixels a tick until it is fully off screen, then hands over to
    ''' Timer11.
    ''' </summary>
    Private Sub Timer10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer10.Tick

        ' With a form 800 pixels wide starting at Left 0, eight ticks reach -800, and the next
        ' tick takes the Else branch.
        If Me.Left > -Me.Width Then
            Timer10.Interval = 1
            Dim slideX As Integer = Me.Left

            slideX -= 100

            Me.Left = slideX
        Else
            ' Pins the form at exactly one width left of the origin, since the last step of 100
            ' can overshoot.
            Me.Left = -Me.Width
            Timer11.Enabled = True
            Timer10.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Slides the form back right by 50 pixels a tick, half the outward step, so from -800 the
    ''' return takes 16 ticks.
    ''' </summary>
    Private Sub Timer11_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer11.Tick
        If Me.Left < 0 Then
            Timer11.Interval = 1
            Dim slideX As Integer = Me.Left

            slideX += 50
            Me.Left = +slideX

        Else
            ' Snaps the form to 0 in case the last step passed it, then stops this timer and
            ' starts Timer6.
            Me.Left = 0
            Timer6.Enabled = True
            Timer11.Enabled = False
        End If
    End Sub

    Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.Click

    End Sub


    ''' <summary>
    ''' Copies the clicked entry into the text box that Button22 writes out.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        TextBox1.Text = ListBox2.Text
    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        TextBox2.Text = ListBox3.Text
    End Sub

    ''' <summary>
    ''' Puts one value into each of three list boxes and writes each list to its own file, one line
    ''' per item, then restarts the crawl4 form.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        crawl4.ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        ListBox3.Items.Clear()
        ' After the clears, each list holds exactly one item, so each file gets a single line.
        crawl4.ListBox1.Items.Add(crawl4.datapos1.Text)
        ListBox2.Items.Add(TextBox1.Text)
        ListBox3.Items.Add(TextBox2.Text)

        Dim pt As Integer
        pt = -1
        ' The writer is opened over the file, replacing what it held before.
        Dim filpos1 As New System.IO.StreamWriter("D:\channelHD\emercrawlpos\crawlposL1.txt")
        Dim xx1 As Integer
        xx1 = ListBox2.SelectedIndex
        Try
            ' The loop ends through the catch: with one item, pt goes from -1 to 0, then selecting
            ' index 1 throws because it is past the last item.
            Do Until (pt = ListBox2.Items.Count)
                ListBox2.SelectedIndex = pt + 1
                filpos1.WriteLine(ListBox2.SelectedItem)
                pt = pt + 1
            Loop
        Catch ex As Exception
            ' The writer is closed only here, so the line written above is flushed to the file
            ' when the out-of-range selection throws.
            filpos1.Close()
            ListBox2.SelectedIndex = xx1
        End Try
        ' The string "0" is converted to index 0, selecting the first item again.
        ListBox2.SelectedIndex = "0"

        Dim pt1 As Integer
        pt1 = -1
        Dim filpos3 As New System.IO.StreamWriter("D:\channelHD\emercrawlpos\crawlposT1.txt")
        Dim xx3 As Integer
        xx3 = ListBox3.SelectedIndex
        Try
            Do Until (pt1 = ListBox3.Items.Count)
                ListBox3.SelectedIndex = pt1 + 1
                filpos3.WriteLine(ListBox3.SelectedItem)
                pt1 = pt1 + 1
            Loop
        Catch ex As Exception
            filpos3.Close()
            ListBox3.SelectedIndex = xx3
        End Try
        ListBox3.SelectedIndex = "0"

        ' Clears crawl4's list and adds the datapos1 value again before it is written to
        ' datapos4.txt.
        crawl4.ListBox1.Items.Clear()
        crawl4.ListBox1.Items.Add(crawl4.datapos1.Text)
        Dim pt2 As Integer
        pt2 = -1
        Dim filp2 As New System.IO.StreamWriter("D:\channelHD\data\datapos4.txt")
        Dim xx2 As Integer
        xx2 = crawl4.ListBox1.SelectedIndex
        Try
            Do Until (pt2 = crawl4.ListBox1.Items.Count)
                crawl4.ListBox1.SelectedIndex = pt2 + 1
                filp2.WriteLine(crawl4.ListBox1.SelectedItem)
                pt2 = pt2 + 1
            Loop
        Catch ex As Exception
            filp2.Close()
            crawl4.ListBox1.SelectedIndex = xx2
        End Try
        crawl4.ListBox1.SelectedIndex = "0"
        ' Closing and showing crawl4 again, then starting its Timer13, lets that form pick up the
        ' files written above.
        crawl4.Close()
        crawl4.Show()
        crawl4.Timer13.Enabled = True
    End Sub

    Private Sub Button22_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button22.MouseDown

    End Sub

    Private Sub Button22_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button22.MouseUp

    End Sub

    ''' <summary>
    ''' Opens the PlayControl form and closes this one.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        PlayControl.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows crawl4 and starts its Timer12 as Button26 does, but also turns off the editing and
    ''' navigation buttons while crawl4 is in use.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Button22.Enabled = True
        crawl4.Show()
        crawl4.Timer12.Enabled = True

        ' Button18 and Button19 are left out of this list, so they keep their current state.
        btnAddNew1.Enabled = False
        btnedit.Enabled = False
        btnDelete.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False
        Button10.Enabled = False
        Button16.Enabled = False
        Button17.Enabled = False
        btnUpdate.Enabled = False
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click

    End Sub


    ''' <summary>
    ''' Enables Button22 so the lists can be written, and shows crawl4 with its Timer12 started,
    ''' leaving this form's buttons unchanged.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Button22.Enabled = True
        crawl4.Show()
        crawl4.Timer12.Enabled = True
    End Sub

    Private Sub compname_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub banner_Enter_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Piccn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Piccn.Click

    End Sub


    Private Sub Label46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label46.Click

    End Sub

    ''' <summary>
    ''' Mutes both media players once, then stops itself, so it runs only a single tick each time it
    ''' is enabled.
    ''' </summary>
    Private Sub Timer12_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer12.Tick
        Me.AxWindowsMediaPlayer2.settings.mute = True
        Me.AxWindowsMediaPlayer3.settings.mute = True
        Timer12.Enabled = False

    End Sub

End Class
