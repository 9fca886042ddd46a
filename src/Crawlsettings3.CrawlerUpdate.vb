' Handles a settings form's buttons and timers. One button appends a row of the form's text-box
' values to the crawl3 table of an .mdb database through the shared adapter da and dataset ds. It
' then re-reads the table to reset the row count and position, writes a list box to a text file,
' and reopens the crawl3 form. A second button writes another list box to a file and returns to
' PlayControl. A third brings crawl3 up, closes other forms and sizes Filmscreen or Songscreen,
' and two timers then shrink those screens step by step toward a target size.
Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Partial Public Class Crawlsettings3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A row is saved only when MaxRows is zero or inc is not -1. The two branches do the same
    ''' work, and each jumps to ENDIF1, so one click adds at most one row. If MaxRows is above zero
    ''' and inc is -1, nothing is saved, and only the text-file and crawl3 steps run.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Picbn.Visible = True
        If MaxRows = "0" Then


            ' Creating the builder on da lets da.Update produce the INSERT for the new row from
            ' da's select command. Without it, Update has no insert command to run.
            Dim cb As New OleDbCommandBuilder(da)
            Dim dr As DataRow
            dr = ds.Tables("crawl3").NewRow()

            dr("FirstName") = txtbn.Text
            dr("Surname") = bnpos.Text
            dr("Address1") = txtcn.Text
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
            ' Adding the row marks it as new, and the Update on the next line is where it is
            ' written to the database.
            ds.Tables("crawl3").Rows.Add(dr)
            da.Update(ds, "crawl3")
            MsgBox("New File added Succesfully")

            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()
            btnCommit2.Enabled = False

            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True
            'GENERATE MAXROW
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()
            ' Clearing first keeps Fill from putting a second copy of the existing rows into the
            ' table.
            ds.Tables("crawl3").Clear()
            da.Fill(ds, "crawl3")
            ' This count comes from the table as read again, which includes the row just added.
            MaxRows = ds.Tables("crawl3").Rows.Count
            ' inc becomes the index of the last row, e.g. 4 when the table holds 5 rows.
            inc = MaxRows - 1
            Label10.Text = CStr(MaxRows)
            Label9.Text = CStr(MaxRows)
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

            TabControl1.Visible = False


            ' Jumping to ENDIF1 skips the second branch. Its condition would now hold too, because
            ' inc was just set from a count of at least one, and the same row would be added
            ' again.
            GoTo ENDIF1

        End If
        ' Reached only when MaxRows was not zero, and runs the same save and re-read steps as the
        ' first branch.
        If Not (inc = -1) Then


            Dim cb As New OleDbCommandBuilder(da)
            Dim dr As DataRow


            dr = ds.Tables("crawl3").NewRow()

            dr("FirstName") = txtbn.Text
            dr("Surname") = bnpos.Text
            dr("Address1") = txtcn.Text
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
            ds.Tables("crawl3").Rows.Add(dr)
            da.Update(ds, "crawl3")
            MsgBox("New File added Succesfully")

            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Close()
            btnCommit2.Enabled = False

            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True
            'GENERATE MAXROW
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;"
            dbSource = "data Source= D:\channelHD\Data\crawl3.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()
            ds.Tables("crawl3").Clear()
            da.Fill(ds, "crawl3")
            MaxRows = ds.Tables("crawl3").Rows.Count
            inc = MaxRows - 1
            Label10.Text = CStr(MaxRows)
            Label9.Text = CStr(MaxRows)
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

            TabControl1.Visible = False


            GoTo ENDIF1

        End If

ENDIF1:

        ' ListBox2 is rebuilt to hold only the current TextBox2 text before it is written to the
        ' rolling-time file.
        ListBox2.Items.Clear()
        ListBox2.Items.Add(TextBox2.Text)

        Dim x As Integer
        x = -1

        Dim outf2 As New StreamWriter("D:\channelHD\Lsizebanner Rolling Time\rolltime.txt")
        Dim idx2 As Integer
        idx2 = ListBox2.SelectedIndex
        Try
            ' The loop ends only through the exception: once x+1 equals Items.Count, setting
            ' SelectedIndex throws. The Catch block then closes the writer, which flushes the
            ' file, and restores the saved index. With one item, index 0 is written and index 1
            ' throws. Each index change also runs ListBox2_SelectedIndexChanged.
            Do Until x = ListBox2.Items.Count
                ListBox2.SelectedIndex = x + 1
                outf2.WriteLine(ListBox2.SelectedItem)
                x = x + 1
            Loop
        Catch ex As Exception
            outf2.Close()
            ListBox2.SelectedIndex = idx2
        End Try
        ' Selecting the first item copies it back into TextBox2 through the SelectedIndexChanged
        ' handler.
        ListBox2.SelectedIndex = "0"
        ' crawl3 is closed and shown again before its Timer8 is started.
        crawl3.Close()
        crawl3.Show()
        crawl3.Timer8.Enabled = True
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        ' This runs on every selection change, including each step of the file-writing loop in
        ' Button23_Click.
        TextBox2.Text = ListBox2.Text
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click

        Dim x As Integer
        x = -1

        ' Uses the same write-until-exception pattern as Button23_Click. For an empty ListBox1,
        ' the first index assignment throws, and the file is closed empty.
        Dim outf2 As New StreamWriter("D:\channelHD\data\datapos3.txt")
        Dim idx2 As Integer
        idx2 = ListBox1.SelectedIndex
        Try
            Do Until x = ListBox1.Items.Count
                ListBox1.SelectedIndex = x + 1
                outf2.WriteLine(ListBox1.SelectedItem)
                x = x + 1
            Loop
        Catch ex As Exception
            outf2.Close()
            ListBox1.SelectedIndex = idx2
        End Try
        PlayControl.Show()
        Button23.Visible = False


        Me.Close()
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Button23.Enabled = True
        ' Shows crawl3 behind the two screens, starts two of its timers and records its name in
        ' PlayControl.Label7, then closes the other display forms.
        crawl3.Show()
        crawl3.TopMost = False
        Songscreen.TopMost = True
        Filmscreen.TopMost = True
        crawl3.Timer12.Enabled = True
        crawl3.Timer15.Enabled = True
        PlayControl.Label7.Text = "crawl3"
        crawl1.Close()
        crawl2.Close()
        crawl4.Close()
        clockDigital.Close()
        spotad1.Close()
        Scoreboard.Close()


        ' PlayControl.Label1 names the screen to adjust. That screen's Left becomes the ListBox47
        ' value plus 200, and its size becomes 1080 by 580; e.g. a value of 100 gives Left 300.
        ' CDbl throws if the ListBox47 text is not numeric.
        If PlayControl.Label1.Text = "Filmscreen" Then

            Filmscreen.Left = CDbl(Filmscreen.ListBox47.Text) + 200
            Filmscreen.Height = 580
            Filmscreen.Width = 1080


        End If
        If PlayControl.Label1.Text = "Songscreen" Then

            Songscreen.Left = CDbl(Songscreen.ListBox47.Text) + 200
            Songscreen.Height = 580
            Songscreen.Width = 1080


        End If

    End Sub

    ''' <summary>
    ''' Shrinks Filmscreen by 2 pixels per tick, and stopping needs an exact match: e.g. a height of
    ''' 631 goes to 629, then 627. Once either dimension matches, the timer is disabled, and the
    ''' other dimension keeps only that tick's step.
    ''' </summary>
    Private Sub Timer12_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer12.Tick
        If Filmscreen.Height = 627 Then
            Timer12.Enabled = False
        Else : Filmscreen.Height = Filmscreen.Height - 2
        End If
        If Filmscreen.Width = 1093 Then
            Timer12.Enabled = False
        Else : Filmscreen.Width = Filmscreen.Width - 2
        End If
    End Sub

    ''' <summary>
    ''' Works like Timer12 but for Songscreen, in steps of 10; e.g. a height of 677 reaches 627
    ''' after five ticks. Reassigning the target value leaves the size unchanged.
    ''' </summary>
    Private Sub Timer13_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer13.Tick
        If Songscreen.Height = 627 Then
            Songscreen.Height = 627
            Timer13.Enabled = False
        Else : Songscreen.Height = Songscreen.Height - 10
        End If
        If Songscreen.Width = 1093 Then
            Songscreen.Width = 1093
            Timer13.Enabled = False
        Else : Songscreen.Width = Songscreen.Width - 10
        End If

    End Sub
End Class
