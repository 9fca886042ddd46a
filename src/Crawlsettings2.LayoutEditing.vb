' Lets a user browse, edit, add and delete rows of the "crawl2" table and see each row's layout
' live on media, picture and placeholder controls. Navigation handlers move the shared zero-based
' index inc within 0 to MaxRows - 1 and call NavigateRecords to load that row into the text boxes.
' The update, delete and add handlers write the text boxes back through an OleDbCommandBuilder,
' and delete and add also reset MaxRows. TextChanged handlers turn the text boxes into a preview:
' a file path shows its control, the text "0" hides it, and numeric boxes set positions and sizes.
' Track bars write into the same text boxes, so slider values and typed values reach the preview
' through the same handlers.
Imports System
Imports System.IO
Imports System.Data
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports WMPLib




Partial Public Class Crawlsettings2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves to the next record. inc is zero-based while Label9 shows a one-based position, so with
    ''' 10 rows and inc at 3 a click makes inc 4 and Label9 "5".
    ''' </summary>
    Private Sub Button8_Click( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles Button8.Click
        If inc <> MaxRows - 1 Then 'don't go beyond last record
            inc += 1
            Me.NavigateRecords()
            Label9.Text = inc + 1

        Else
            MsgBox("No More Rows")

        End If

    End Sub

    ''' <summary>
    ''' Jumps to the last record and does nothing when already there; with MaxRows 10, inc becomes 9
    ''' and Label9 shows "10".
    ''' </summary>
    Private Sub Button10_Click( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles Button10.Click
        If inc <> MaxRows - 1 Then 'don't go beyond last record
            inc = MaxRows - 1
            Me.NavigateRecords()
            Label9.Text = inc + 1

        End If

    End Sub

    ''' <summary>
    ''' Goes to the first record. An empty table (MaxRows compares equal to "0" after numeric
    ''' conversion) only shows a message; otherwise inc is reset to 0 unless it already is, and
    ''' Label9 shows "1".
    ''' </summary>
    Private Sub Button9_Click( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles Button9.Click
        If MaxRows = "0" Then
            MsgBox("No file")
            Exit Sub

            If inc <> MaxRows - 1 Then
                inc += 1
                Me.NavigateRecords()
                Label9.Text = inc + 1
            End If

            'If First Record
        ElseIf inc <> 0 Then '(if not done already)
            inc = 0
            Me.NavigateRecords()
            Label9.Text = inc + 1

        End If

    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Saves the form's text boxes into the current row inc of crawl2 by column position: columns 1
    ''' through 20 with 9 skipped, leaving column 0 untouched.
    ''' </summary>
    Private Sub Button11_Click( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles btnUpdate.Click
        Dim cmdb As New System.Data.OleDb.OleDbCommandBuilder(da)

        ds.Tables("crawl2").Rows(inc)(1) = txtbn.Text
        ds.Tables("crawl2").Rows(inc)(2) = bnpos.Text
        ds.Tables("crawl2").Rows(inc)(3) = txtcn.Text
        ds.Tables("crawl2").Rows(inc)(4) = cnpos.Text
        ds.Tables("crawl2").Rows(inc)(5) = txtsc.Text
        ds.Tables("crawl2").Rows(inc)(6) = scpos.Text
        ds.Tables("crawl2").Rows(inc)(7) = txtlg1.Text
        ds.Tables("crawl2").Rows(inc)(8) = lg1pos.Text
        ds.Tables("crawl2").Rows(inc)(10) = txtlg2.Text
        ds.Tables("crawl2").Rows(inc)(11) = lg2pos.Text
        ds.Tables("crawl2").Rows(inc)(12) = txtcsw.Text
        ds.Tables("crawl2").Rows(inc)(13) = txtcsh.Text
        ds.Tables("crawl2").Rows(inc)(14) = txtcsa.Text
        ds.Tables("crawl2").Rows(inc)(15) = speed.Text
        ds.Tables("crawl2").Rows(inc)(16) = bnpos1.Text
        ds.Tables("crawl2").Rows(inc)(17) = autopos.Text
        ds.Tables("crawl2").Rows(inc)(18) = bit.Text
        ds.Tables("crawl2").Rows(inc)(19) = txtmstyle.Text
        ds.Tables("crawl2").Rows(inc)(20) = txttrans.Text
        
        ' Update relies on the command builder made at the top of this handler to derive the
        ' UPDATE command. Every column value must already be set at this point, because only
        ' changed rows are sent.
        da.Update(ds, "crawl2")
        MsgBox("Data updated")

        ' Returns the form to browse mode: the editing tabs and the update button are hidden, and
        ' navigation, add, delete and the other buttons disabled during editing are enabled again.
        btnedit.Visible = True
        Piccn.Visible = True
        Picbn.Visible = True
        btnUpdate.Visible = False

        TabControl1.Visible = False
        btnAddNew1.Enabled = True
        btnedit.Visible = True
        btnDelete.Enabled = True
        Button7.Enabled = True

        Button8.Enabled = True
        Button9.Enabled = True
        Button10.Enabled = True

        Button15.Enabled = True
        Button16.Enabled = True
        Button17.Enabled = True
        Button18.Enabled = True
        Button19.Enabled = True
        Piccn.Visible = True
        Picbn.Visible = True


    End Sub

    ''' <summary>
    ''' Deletes the current row after a Yes/No confirmation; answering No leaves everything
    ''' unchanged.
    ''' </summary>
    Private Sub btnDelete_Click_1( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim cmdb As New System.Data.OleDb.OleDbCommandBuilder(da)
        If MessageBox.Show("Do you really want to Delete this Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then 'determine if user clicks 'NO'
            Exit Sub
        End If

        If MaxRows = "0" Then
            MsgBox("No More Rows")
            Exit Sub
        Else

            ' Delete only marks the row. The Update below sends the DELETE and, on success,
            ' removes the row, so every later row's position shifts down by one.
            ds.Tables("crawl2").Rows(inc).Delete()
            ' MaxRows is kept in step by hand rather than recounted, so it must equal the table's
            ' row count before this line.
            MaxRows = MaxRows - 1


            ' After the delete the view restarts at the first row and then steps to the second row
            ' when one exists. With 5 rows, MaxRows becomes 4, inc goes 0 then 1 and Label9 shows
            ' "2"; with 1 row left, inc stays 0 and Label9 shows "1".
            inc = 0
            da.Update(ds, "crawl2")

            Me.NavigateRecords()
            Label10.Text = MaxRows

            If inc < MaxRows - 1 Then 'don't go beyond last record
                inc += 1
                Me.NavigateRecords()
                Label9.Text = inc + 1
            Else
                Label9.Text = inc + 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves the text boxes as a new crawl2 row, reloads the table and points inc at its last row.
    ''' Both branches run the same steps; when rows exist but inc is -1, only Picbn is shown and
    ''' nothing is saved.
    ''' </summary>
    Private Sub btnComit_Click( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles btnComit.Click

        Picbn.Visible = True

        'If first record
        If MaxRows = "0" Then
            Dim cmdb As New System.Data.OleDb.OleDbCommandBuilder(da)
            Dim drownew As DataRow

            ' NewRow gives a row with the table's schema that is not yet in the table. It is
            ' filled by column name from the same controls the update handler writes by position,
            ' and only Rows.Add makes Update insert it.
            drownew = ds.Tables("crawl2").NewRow()

            drownew("FirstName") = txtbn.Text
            drownew("Surname") = bnpos.Text
            drownew("Address1") = txtcn.Text
            drownew("Address2") = cnpos.Text
            drownew("Address3") = txtsc.Text
            drownew("Postcode") = scpos.Text
            drownew("Phone") = txtlg1.Text
            drownew("Email") = lg1pos.Text
            drownew("ex1") = txtlg2.Text
            drownew("ex2") = lg2pos.Text
            drownew("ex3") = txtcsw.Text
            drownew("ex4") = txtcsh.Text
            drownew("ex5") = txtcsa.Text
            drownew("ex6") = speed.Text
            drownew("ex7") = bnpos1.Text
            drownew("ex8") = autopos.Text
            drownew("ex9") = bit.Text
            drownew("ex10") = txtmstyle.Text
            drownew("ex11") = txttrans.Text

            ds.Tables("crawl2").Rows.Add(drownew)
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
            ' Clearing first stops Fill from adding the stored rows on top of those already held,
            ' which would inflate Rows.Count. After the reload, MaxRows is the stored count and
            ' inc = MaxRows - 1 selects the last row: 3 rows before the add give MaxRows 4, inc 3
            ' and both labels "4".
            ds.Tables("crawl2").Clear()
            da.Fill(ds, "crawl2")
            MaxRows = ds.Tables("crawl2").Rows.Count
            inc = MaxRows - 1
            Label10.Text = MaxRows
            Label9.Text = MaxRows
            con.Close()

            ' Leaves the form in browse mode, with commit, update, edit and delete disabled until
            ' another handler enables them.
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


        ElseIf inc <> -1 Then 'if not done already
            ' Runs when rows already exist and inc is not -1; inc is only checked here and plays
            ' no part in building the new row.
            Dim cmdb As New System.Data.OleDb.OleDbCommandBuilder(da)
            Dim drownew As DataRow

            drownew = ds.Tables("crawl2").NewRow()

            drownew("FirstName") = txtbn.Text
            drownew("Surname") = bnpos.Text
            drownew("Address1") = txtcn.Text
            drownew("Address2") = cnpos.Text
            drownew("Address3") = txtsc.Text
            drownew("Postcode") = scpos.Text
            drownew("Phone") = txtlg1.Text
            drownew("Email") = lg1pos.Text
            drownew("ex1") = txtlg2.Text
            drownew("ex2") = lg2pos.Text
            drownew("ex3") = txtcsw.Text
            drownew("ex4") = txtcsh.Text
            drownew("ex5") = txtcsa.Text
            drownew("ex6") = speed.Text
            drownew("ex7") = bnpos1.Text
            drownew("ex8") = autopos.Text
            drownew("ex9") = bit.Text
            drownew("ex10") = txtmstyle.Text
            drownew("ex11") = txttrans.Text
            ds.Tables("crawl2").Rows.Add(drownew)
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

            TabControl1.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Previews the banner file named in txtbn, where the text "0" means no banner. Any other text
    ''' is taken as a media location, and the banner player gets a fixed size of 1280 by 140.
    ''' </summary>
    Private Sub txtbn_TextChanged_1( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles txtbn.TextChanged
        If txtbn.Text = "0" Then
            banner.Visible = False
        Else

            banner.Visible = True
            banner.Height = 140
            banner.Width = 1280
            banner.URL = txtbn.Text
            ' bnpos holds the banner height, so the banner stays at Top 0 as in
            ' bnpos_TextChanged_1.
            banner.Top = 0
            ' bnpos1 must hold an integer string, because the implicit conversion to Left throws
            ' on other text. The same holds for every position box read this way in this file.
            banner.Left = bnpos1.Text
        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick a banner file. btnComit is enabled before the dialog opens, so even a
    ''' cancelled pick counts as an unsaved banner for btnCN_Click and Button6_Click_1.
    ''' </summary>
    Private Sub btnBN_Click( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles btnBN.Click
        Picbn.Visible = False
        btnComit.Enabled = True
        Dim ofd As New OpenFileDialog

        ofd = New OpenFileDialog
        ofd.Title = "Banner AD"
        ofd.InitialDirectory = "d:\channelHD\Banner\"
        ofd.Filter = "Video Files(*.mp4)|*.mp4|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.dat)|*.dat|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(*.mpeg)|*.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.webm)|*.webm|All Files(*.*)|*.*"

        If ofd.ShowDialog = DialogResult.OK Then
            ' Only the banner stays visible, so the chosen file is previewed alone.
            banner.Visible = True
            compname.Visible = False
            Pic.Visible = False

            AxWindowsMediaPlayer2.Visible = False
            AxWindowsMediaPlayer3.Visible = False

            banner.URL = ofd.FileName
            ' Setting txtbn also runs txtbn_TextChanged_1, which sets the same URL again and
            ' applies the fixed banner size and the left offset from bnpos1.
            txtbn.Text = ofd.FileName
        End If
    End Sub

    ''' <summary>
    ''' Starts Timer5 and disables the add, edit, delete, update and navigation buttons; Button18,
    ''' Button19 and the remaining controls are left as they are.
    ''' </summary>
    Private Sub Button19_Click( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles Button19.Click
        Timer5.Enabled = True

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

    Private Sub ComboBox2_SelectedIndexChanged( ByVal sender As System.Object,  ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Sets the banner height to 140 plus the slider value. One operand of + is a string, so Visual
    ''' Basic converts it to a number and adds: a value of 25 gives 165, not "14025".
    ''' </summary>
    Private Sub TrackBar5_Scroll( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles TrackBar5.Scroll
        Label14.Text = 140 + TrackBar5.Value.ToString()
        ' Writing bnpos and txtcsh runs their TextChanged handlers, which already apply the height
        ' to banner and PictureBox9; the assignment below sets it directly as well.
        bnpos.Text = Label14.Text
        txtcsh.Text = Label14.Text
        banner.Top = 0
        banner.Height = bnpos.Text
    End Sub

    ''' <summary>
    ''' When the table is empty, enables Add New, disables update, delete and most navigation
    ''' buttons, and sets Label9 to "0" since there is no current record.
    ''' </summary>
    Private Sub Timer1_Tick( ByVal sender As System.Object,  ByVal e As System.EventArgs)
        If MaxRows = "0" Then
            btnAddNew1.Enabled = True
            btnUpdate.Enabled = False
            btnDelete.Enabled = False
            Button7.Enabled = False

            Button8.Enabled = False
            Button9.Enabled = False
            Button10.Enabled = False
            Button16.Enabled = False
            Button18.Enabled = False
            Button19.Enabled = False
            Label9.Text = "0"

        End If
    End Sub

    ''' <summary>
    ''' Does the same save, reload and browse-mode reset as btnComit_Click. It also shows Piccn and
    ''' enables btnCN before saving, and disables Button13 after a successful save.
    ''' </summary>
    Private Sub Button13_Click( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles Button13.Click
        Piccn.Visible = True
        btnCN.Enabled = True

        'If first record
        If MaxRows = "0" Then
            Dim cmdb As New System.Data.OleDb.OleDbCommandBuilder(da)
            Dim drownew As DataRow

            drownew = ds.Tables("crawl2").NewRow()

            drownew("FirstName") = txtbn.Text
            drownew("Surname") = bnpos.Text
            drownew("Address1") = txtcn.Text
            drownew("Address2") = cnpos.Text
            drownew("Address3") = txtsc.Text
            drownew("Postcode") = scpos.Text
            drownew("Phone") = txtlg1.Text
            drownew("Email") = lg1pos.Text
            drownew("ex1") = txtlg2.Text
            drownew("ex2") = lg2pos.Text
            drownew("ex3") = txtcsw.Text
            drownew("ex4") = txtcsh.Text
            drownew("ex5") = txtcsa.Text
            drownew("ex6") = speed.Text
            drownew("ex7") = bnpos1.Text
            drownew("ex8") = autopos.Text
            drownew("ex9") = bit.Text
            drownew("ex10") = txtmstyle.Text
            drownew("ex11") = txttrans.Text

            ds.Tables("crawl2").Rows.Add(drownew)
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
            Button13.Enabled = False

            TabControl1.Visible = False


        ElseIf inc <> -1 Then 'if not done already
            ' As in btnComit_Click, this branch runs only when rows exist and inc is not -1;
            ' otherwise the click saves nothing.
            Dim cmdb As New System.Data.OleDb.OleDbCommandBuilder(da)
            Dim drownew As DataRow

            drownew = ds.Tables("crawl2").NewRow()

            drownew("FirstName") = txtbn.Text
            drownew("Surname") = bnpos.Text
            drownew("Address1") = txtcn.Text
            drownew("Address2") = cnpos.Text
            drownew("Address3") = txtsc.Text
            drownew("Postcode") = scpos.Text
            drownew("Phone") = txtlg1.Text
            drownew("Email") = lg1pos.Text
            drownew("ex1") = txtlg2.Text
            drownew("ex2") = lg2pos.Text
            drownew("ex3") = txtcsw.Text
            drownew("ex4") = txtcsh.Text
            drownew("ex5") = txtcsa.Text
            drownew("ex6") = speed.Text
            drownew("ex7") = bnpos1.Text
            drownew("ex8") = autopos.Text
            drownew("ex9") = bit.Text
            drownew("ex10") = txtmstyle.Text
            drownew("ex11") = txttrans.Text
            ds.Tables("crawl2").Rows.Add(drownew)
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
            Button13.Enabled = False

            TabControl1.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Treats btnComit.Enabled as the marker for a banner chosen but not yet saved. While it is
    ''' set, only a reminder shows; otherwise Piccn is hidden and btnCN is disabled.
    ''' </summary>
    Private Sub btnCN_Click( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles btnCN.Click
        If btnComit.Enabled = True Then
            MsgBox("Please save Banner File")
        Else
            Piccn.Visible = False
            btnCN.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Sets the width of PictureBox9 and banner from the slider. txtcsw's TextChanged handler
    ''' applies the same width, so typed widths and slider widths reach the controls the same way.
    ''' </summary>
    Private Sub TrackBar12_Scroll( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles TrackBar12.Scroll
        txtcsw.Text = TrackBar12.Value.ToString()
        Label50.Text = TrackBar12.Value.ToString()
        PictureBox9.Width = txtcsw.Text
        banner.Width = txtcsw.Text
    End Sub

    ''' <summary>
    ''' Sets the vertical position of compname from the slider through cnpos, which the save
    ''' handlers store with the row.
    ''' </summary>
    Private Sub TrackBar8_Scroll( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles TrackBar8.Scroll
        cnpos.Text = TrackBar8.Value.ToString()
        If cnpos.Text = "0" Then
            compname.Top = 0

        Else

            compname.Top = cnpos.Text

        End If
    End Sub


    ''' <summary>
    ''' Sets the height through txtcsh and bnpos, and each assignment runs its TextChanged handler.
    ''' Banner and PictureBox9 both end with the slider value: 120 gives a 120-pixel banner, which
    ''' bnpos_TextChanged_1 keeps at Top 0.
    ''' </summary>
    Private Sub TrackBar14_Scroll( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles TrackBar14.Scroll
        txtcsh.Text = TrackBar14.Value.ToString()
        Label55.Text = TrackBar14.Value.ToString()
        bnpos.Text = txtcsh.Text

        PictureBox9.Height = txtcsh.Text
    End Sub

    ''' <summary>
    ''' Sets PictureBox9's left edge through txtcsa, whose TextChanged handler also copies the value
    ''' into bnpos1 and from there into TrackBar1.
    ''' </summary>
    Private Sub TrackBar15_Scroll( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles TrackBar15.Scroll
        txtcsa.Text = TrackBar15.Value.ToString()
        Label59.Text = TrackBar15.Value.ToString()

        PictureBox9.Left = txtcsa.Text

    End Sub

    ''' <summary>
    ''' txtcsh must hold an integer string, because both Height assignments convert it implicitly
    ''' and throw on other text such as an empty box.
    ''' </summary>
    Private Sub txtcsh_TextChanged( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles txtcsh.TextChanged
        PictureBox9.Height = txtcsh.Text
        banner.Height = txtcsh.Text

    End Sub

    Private Sub banner_Enter( ByVal sender As System.Object,  ByVal e As System.EventArgs)

    End Sub

    Private Sub bnpos_TextChanged( ByVal sender As System.Object,  ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged( ByVal sender As System.Object,  ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Applies a new banner height from bnpos to banner and PictureBox9 and mirrors it into
    ''' Label14. Top is reset to 0 so the banner grows downward from the top edge.
    ''' </summary>
    Private Sub bnpos_TextChanged_1( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles bnpos.TextChanged
        banner.Height = bnpos.Text
        PictureBox9.Height = banner.Height
        Label14.Text = bnpos.Text
        banner.Top = 0
    End Sub

    ''' <summary>
    ''' txtcsa and bnpos1 mirror each other, as do TrackBar15 and TrackBar1. The cycle ends because
    ''' the echoed text equals the current text, and a TextBox raises TextChanged only when its text
    ''' changes. Setting a TrackBar's Value outside its Minimum to Maximum range throws, so the
    ''' value must fit TrackBar15.
    ''' </summary>
    Private Sub txtcsa_TextChanged( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles txtcsa.TextChanged
        TrackBar15.Value = txtcsa.Text
        PictureBox9.Left = txtcsa.Text
        bnpos1.Text = txtcsa.Text
    End Sub

    Private Sub txtcsw_TextChanged( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles txtcsw.TextChanged
        PictureBox9.Width = txtcsw.Text
        banner.Width = txtcsw.Text
    End Sub

    Private Sub bnpos1_TextChanged( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles bnpos1.TextChanged
        ' The text must be an integer within TrackBar1's range. Assigning Value does not raise
        ' Scroll, so TrackBar1_Scroll does not run again from here.
        TrackBar1.Value = bnpos1.Text
        PictureBox9.Left = bnpos1.Text
        txtcsa.Text = bnpos1.Text
    End Sub

    ''' <summary>
    ''' Moves PictureBox9's left edge from the slider. The bnpos1 assignment also runs
    ''' bnpos1_TextChanged, which updates txtcsa and through it TrackBar15.
    ''' </summary>
    Private Sub TrackBar1_Scroll( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        bnpos1.Text = TrackBar1.Value.ToString()
        Label4.Text = TrackBar1.Value.ToString()
        PictureBox9.Left = bnpos1.Text
    End Sub

    ''' <summary>
    ''' Previews the company-name media from txtcn, with "0" hiding it. Showing it hides the banner
    ''' and gives compname a fixed size of 1280 by 70 at the top offset in cnpos.
    ''' </summary>
    Private Sub txtcn_TextChanged_1( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles txtcn.TextChanged
        If txtcn.Text = "0" Then
            compname.Visible = False
        Else
            compname.Visible = True
            banner.Visible = False
            compname.URL = txtcn.Text
            compname.Width = 1280
            compname.Height = 70
            compname.Top = cnpos.Text

        End If


    End Sub

    ''' <summary>
    ''' Previews the image named in txtsc, with "0" hiding it. Pic.Load reads the file
    ''' synchronously, so a missing or unreadable path throws here.
    ''' </summary>
    Private Sub txtsc_TextChanged( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles txtsc.TextChanged
        If txtsc.Text = "0" Then
            Pic.Visible = False

        Else
            Pic.Visible = True
            banner.Visible = False
            Pic.Load(txtsc.Text)

            Pic.Top = scpos.Text

        End If
    End Sub

    ''' <summary>
    ''' Previews the media in txtlg1 on AxWindowsMediaPlayer2 at the left offset in lg1pos, or hides
    ''' the player for "0"; showing it hides the banner.
    ''' </summary>
    Private Sub txtlg1_TextChanged( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles txtlg1.TextChanged
        If txtlg1.Text = "0" Then
            AxWindowsMediaPlayer2.Visible = False
        Else

            AxWindowsMediaPlayer2.Visible = True
            banner.Visible = False
            AxWindowsMediaPlayer2.URL = txtlg1.Text
            AxWindowsMediaPlayer2.Left = lg1pos.Text


        End If

    End Sub

    ''' <summary>
    ''' Previews the media in txtlg2 on AxWindowsMediaPlayer3 at the left offset in lg2pos, or hides
    ''' the player for "0"; showing it hides the banner.
    ''' </summary>
    Private Sub txtlg2_TextChanged( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles txtlg2.TextChanged
        If txtlg2.Text = "0" Then
            AxWindowsMediaPlayer3.Visible = False


        Else

            AxWindowsMediaPlayer3.Visible = True
            banner.Visible = False
            AxWindowsMediaPlayer3.URL = txtlg2.Text
            AxWindowsMediaPlayer3.Left = lg2pos.Text


        End If

    End Sub

    Private Sub txtcname_TextChanged( ByVal sender As System.Object,  ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Lets the user pick a scroll image. An unsaved banner (btnComit enabled) brings a reminder
    ''' and leaves Button13 as it was, but the dialog opens either way.
    ''' </summary>
    Private Sub Button6_Click_1( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles Button6.Click
        Dim ofd As New OpenFileDialog

        If btnComit.Enabled = True Then
            MsgBox("Please save Banner File")
        Else
            Button13.Enabled = True
        End If
        ofd = New OpenFileDialog
        ofd.Title = "Scroll"
        ofd.InitialDirectory = "d:\channelHD\Scroll\"
        ofd.Filter = "Image Files(*.gif)|*.gif|Image Files(*.jpg)|*.jpg"

        If ofd.ShowDialog = DialogResult.OK Then


            Pic.Visible = True

            Pic.ImageLocation = ofd.FileName
            ' Setting txtsc runs txtsc_TextChanged, which loads the file into Pic with Load and
            ' sets Top again, after ImageLocation has already named the file.
            txtsc.Text = ofd.FileName
            Pic.Top = scpos.Text

        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick the company-name media. Setting txtcn runs txtcn_TextChanged_1, which
    ''' also hides the banner and applies the size, URL and top offset again.
    ''' </summary>
    Private Sub Button11_Click_1( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles Button11.Click
        Dim ofd As New OpenFileDialog

        ofd = New OpenFileDialog
        ofd.Title = "Company Name"
        ofd.InitialDirectory = "D:\channelHD\Company Name"
        ofd.Filter = "Video Files(*.mp4)|*.mp4|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.dat)|*.dat|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(*.mpeg)|*.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.webm)|*.webm|All Files(*.*)|*.*"

        If ofd.ShowDialog = DialogResult.OK Then
            compname.Visible = True

            compname.Width = 1280
            compname.Height = 70
            compname.URL = ofd.FileName
            txtcn.Text = ofd.FileName
            compname.Top = cnpos.Text

        End If

    End Sub

End Class
