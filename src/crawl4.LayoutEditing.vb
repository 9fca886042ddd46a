' Lets the user pick Flash, GIF and media files for a banner, a company name strip, a scrolling
' image and left and right logos, place and size them on the preview, and save the layout as a row
' of the crawl4 table through the shared adapter da, DataSet ds and connection con. Each setting
' lives in a text box: trackbar Scroll handlers write numbers into those boxes, and their
' TextChanged handlers move or resize the preview controls, so one drag can run several handlers
' in a chain. A path of "0" hides its element. inc is the current row index and MaxRows the row
' count. While btnComit is enabled, the banner counts as unsaved, and the company name and scroll
' steps show a warning.
Imports System.Data.OleDb
Imports System.IO
Imports System.Drawing.Drawing2D


Partial Public Class crawl4
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Writes the edited values back into row inc by column position, so inc must be a valid index
    ''' into the loaded table. Column 9 is not assigned and keeps its stored value. The text boxes
    ''' for the two extra styles are not written here either, although the insert handlers save
    ''' them.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        ' Building the command builder on da gives the adapter generated update commands, so
        ' da.Update can write the modified row. The variable itself is never read.
        Dim mbuilder As New OleDbCommandBuilder(da)
        ds.Tables("crawl4").Rows(inc)(1) = txtbn.Text
        ds.Tables("crawl4").Rows(inc)(2) = bnpos.Text
        ds.Tables("crawl4").Rows(inc)(3) = txtcn.Text
        ds.Tables("crawl4").Rows(inc)(4) = cnpos.Text
        ds.Tables("crawl4").Rows(inc)(5) = txtsc.Text
        ds.Tables("crawl4").Rows(inc)(6) = scpos.Text
        ds.Tables("crawl4").Rows(inc)(7) = txtlg1.Text
        ds.Tables("crawl4").Rows(inc)(8) = lg1pos.Text
        ds.Tables("crawl4").Rows(inc)(10) = txtlg2.Text
        ds.Tables("crawl4").Rows(inc)(11) = lg2pos.Text
        ds.Tables("crawl4").Rows(inc)(12) = txtcsw.Text
        ds.Tables("crawl4").Rows(inc)(13) = txtcsh.Text
        ds.Tables("crawl4").Rows(inc)(14) = txtcsa.Text
        ds.Tables("crawl4").Rows(inc)(15) = speed.Text
        ds.Tables("crawl4").Rows(inc)(16) = bnpos1.Text
        ds.Tables("crawl4").Rows(inc)(17) = autopos.Text
        ds.Tables("crawl4").Rows(inc)(18) = bit.Text


        ' Sends only the changed row. The rest of the handler then restores the browsing state:
        ' the editor tabs are hidden and the navigation buttons are enabled again.
        da.Update(ds, "crawl4")
        MsgBox("Data updated")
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
        Button16.Enabled = True
        Button17.Enabled = True
        Button18.Enabled = True
        Button19.Enabled = True

        Piccn.Visible = True
        Picbn.Visible = True

    End Sub

    ''' <summary>
    ''' Deletes the current row, saves, and moves the view back toward the start. The user can
    ''' cancel at the confirmation box.
    ''' </summary>
    Private Sub btnDelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim mbuilder As New OleDbCommandBuilder(da)
        If MessageBox.Show("Do you really want to Delete this Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No Then Exit Sub

        ' An empty table stops here, before the row index is used.
        If MaxRows = "0" Then
            MsgBox("No More Rows")
            Exit Sub
        End If
        ' Delete only marks the row, so the database row is removed by the da.Update call below.
        ds.Tables("crawl4").Rows(inc).Delete()

        MaxRows = MaxRows - 1
        ' The view goes back to row 0 before the save, then one step forward if more rows remain.
        ' Example: with 5 rows, MaxRows becomes 4, inc goes 0 then 1, and Label9 shows 2. With 1
        ' row left, inc stays 0 and Label9 keeps its old text.
        inc = 0
        da.Update(ds, "crawl4")
        NavigateRecords()
        Label10.Text = MaxRows
        If inc <> MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1
        End If

    End Sub

    ''' <summary>
    ''' Inserts the form's values as a new row, then reloads the table so MaxRows and the labels
    ''' match the database. Both branches do the same work. The first covers an empty table; the
    ''' second runs only when inc is not -1, so a non-empty table with inc at -1 saves nothing.
    ''' </summary>
    Private Sub btnComit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComit.Click
        Picbn.Visible = True
        If MaxRows = "0" Then
            Dim custCB As New OleDbCommandBuilder(da)
            ' NewRow gives a row with the table's schema but outside the table. It joins the table
            ' only at Rows.Add, and da.Update then inserts it.
            Dim newCust As DataRow = ds.Tables("crawl4").NewRow
            newCust("FirstName") = txtbn.Text
            newCust("Surname") = bnpos.Text
            newCust("Address1") = txtcn.Text
            newCust("Address2") = cnpos.Text
            newCust("Address3") = txtsc.Text
            newCust("Postcode") = scpos.Text
            newCust("Phone") = txtlg1.Text
            newCust("Email") = lg1pos.Text
            newCust("ex1") = txtlg2.Text
            newCust("ex2") = lg2pos.Text
            newCust("ex3") = txtcsw.Text
            newCust("ex4") = txtcsh.Text
            newCust("ex5") = txtcsa.Text
            newCust("ex6") = speed.Text
            newCust("ex7") = bnpos1.Text
            newCust("ex8") = autopos.Text
            newCust("ex9") = bit.Text
            newCust("ex10") = txtmstyle.Text
            newCust("ex11") = txttrans.Text

            ds.Tables("crawl4").Rows.Add(newCust)
            da.Update(ds, "crawl4")
            MsgBox("New File added Succesfully")
            ' Closing, resetting the connection string and reopening before the refill makes the
            ' reload use the same database file.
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
            ' Clearing before Fill stops the reloaded rows being appended beside the cached ones,
            ' which would double the count.
            ds.Tables("crawl4").Clear()
            da.Fill(ds, "crawl4")
            ' The count comes from the table as read again after the save.
            MaxRows = ds.Tables("crawl4").Rows.Count
            Label10.Text = MaxRows
            ' Both labels show the count, so the position label points at the new row, which was
            ' added last.
            Label9.Text = MaxRows

            con.Close()
            ' Disabling btnComit marks the banner as saved. btnCN_Click and Button6_Click_1 check
            ' this flag before they let later steps go on.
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
            Exit Sub
        End If

        ' Reached only when the table already had rows. It repeats the insert, save and reload of
        ' the empty-table branch.
        If inc <> -1 Then


            Dim custCB As New OleDbCommandBuilder(da)
            Dim newCust As DataRow = ds.Tables("crawl4").NewRow
            newCust("FirstName") = txtbn.Text
            newCust("Surname") = bnpos.Text
            newCust("Address1") = txtcn.Text
            newCust("Address2") = cnpos.Text
            newCust("Address3") = txtsc.Text
            newCust("Postcode") = scpos.Text
            newCust("Phone") = txtlg1.Text
            newCust("Email") = lg1pos.Text
            newCust("ex1") = txtlg2.Text
            newCust("ex2") = lg2pos.Text
            newCust("ex3") = txtcsw.Text
            newCust("ex4") = txtcsh.Text
            newCust("ex5") = txtcsa.Text
            newCust("ex6") = speed.Text
            newCust("ex7") = bnpos1.Text
            newCust("ex8") = autopos.Text
            newCust("ex9") = bit.Text
            newCust("ex10") = txtmstyle.Text
            newCust("ex11") = txttrans.Text

            ds.Tables("crawl4").Rows.Add(newCust)
            da.Update(ds, "crawl4")
            MsgBox("New File added Succesfully")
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
    ''' Shows or hides the banner from a path. "0" hides it. Any other text becomes the player URL
    ''' at a fixed 1280x140, with its left edge taken from bnpos1.
    ''' </summary>
    Private Sub txtbn_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbn.TextChanged
        If txtbn.Text = "0" Then
            banner.Visible = False
        Else
            banner.Visible = True
            banner.Height = 140
            banner.Width = 1280
            banner.URL = txtbn.Text
            banner.Top = 0
            ' bnpos1.Text is converted to a number implicitly, so it must hold digits when this
            ' runs. Non-numeric text raises a cast error.
            banner.Left = bnpos1.Text
        End If
    End Sub

    ''' <summary>
    ''' Picks a banner .swf and previews it alone by hiding the other four elements. Turning on
    ''' btnComit marks the banner as unsaved, even if the dialog is cancelled.
    ''' </summary>
    Private Sub btnBN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBN.Click
        Picbn.Visible = False
        btnComit.Enabled = True
        Dim fd As OpenFileDialog = New OpenFileDialog()
        fd = New OpenFileDialog()
        fd.Title = "Banner AD"
        fd.InitialDirectory = "d:\channelHD\Banner\"
        fd.Filter = "Image Files(*.swf)|*.swf"

        If fd.ShowDialog() = DialogResult.OK Then
            banner.Visible = True
            compname.Visible = False
            Pic.Visible = False
            AxWindowsMediaPlayer2.Visible = False

            AxWindowsMediaPlayer3.Visible = False
            banner.URL = fd.FileName
            ' Writing the path also runs txtbn_TextChanged_1, which applies the fixed banner size
            ' and left position.
            txtbn.Text = fd.FileName
        End If
    End Sub

    ''' <summary>
    ''' Starts Timer5 and locks the editing and navigation buttons. Button18 and Button19 are left
    ''' as they are.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click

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

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Banner height is the trackbar value plus 140. With implicit conversion, 140 + "20" adds as
    ''' numbers, giving 160.
    ''' </summary>
    Private Sub TrackBar5_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar5.Scroll
        Label14.Text = 140 + TrackBar5.Value.ToString
        ' Setting bnpos and txtcsh runs their TextChanged handlers, which also apply this height
        ' to the banner and PictureBox9.
        bnpos.Text = Label14.Text
        txtcsh.Text = Label14.Text
        banner.Top = 0
        banner.Height = bnpos.Text

    End Sub

    ''' <summary>
    ''' With zero rows, only Add New stays usable, because every other button needs a current row.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If MaxRows = "0" Then
            btnAddNew1.Enabled = True
            btnUpdate.Enabled = False
            btnDelete.Enabled = False
            Button7.Enabled = False
            Button8.Enabled = False
            Button9.Enabled = False
            Button10.Enabled = False
            Button16.Enabled = False
            Button17.Enabled = False
            Button18.Enabled = False
            Button19.Enabled = False
            Label9.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Saves the current layout as a new row, like btnComit_Click. It also shows Piccn, enables
    ''' btnCN and then disables itself, so each save needs a new scroll pick from Button6_Click_1.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

        Piccn.Visible = True
        btnCN.Enabled = True
        If MaxRows = "0" Then
            Dim custCB As New OleDbCommandBuilder(da)
            Dim newCust As DataRow = ds.Tables("crawl4").NewRow
            newCust("FirstName") = txtbn.Text
            newCust("Surname") = bnpos.Text
            newCust("Address1") = txtcn.Text
            newCust("Address2") = cnpos.Text
            newCust("Address3") = txtsc.Text
            newCust("Postcode") = scpos.Text
            newCust("Phone") = txtlg1.Text
            newCust("Email") = lg1pos.Text
            newCust("ex1") = txtlg2.Text
            newCust("ex2") = lg2pos.Text
            newCust("ex3") = txtcsw.Text
            newCust("ex4") = txtcsh.Text
            newCust("ex5") = txtcsa.Text
            newCust("ex6") = speed.Text
            newCust("ex7") = bnpos1.Text
            newCust("ex8") = autopos.Text
            newCust("ex9") = bit.Text
            newCust("ex10") = txtmstyle.Text
            newCust("ex11") = txttrans.Text

            ds.Tables("crawl4").Rows.Add(newCust)
            da.Update(ds, "crawl4")
            MsgBox("New File added Succesfully")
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
            Exit Sub
        End If

        ' Same insert and reload as the empty-table branch, used once rows already exist and inc
        ' is not -1.
        If inc <> -1 Then
            Dim custCB As New OleDbCommandBuilder(da)
            Dim newCust As DataRow = ds.Tables("crawl4").NewRow
            newCust("FirstName") = txtbn.Text
            newCust("Surname") = bnpos.Text
            newCust("Address1") = txtcn.Text
            newCust("Address2") = cnpos.Text
            newCust("Address3") = txtsc.Text
            newCust("Postcode") = scpos.Text
            newCust("Phone") = txtlg1.Text
            newCust("Email") = lg1pos.Text
            newCust("ex1") = txtlg2.Text
            newCust("ex2") = lg2pos.Text
            newCust("ex3") = txtcsw.Text
            newCust("ex4") = txtcsh.Text
            newCust("ex5") = txtcsa.Text
            newCust("ex6") = speed.Text
            newCust("ex7") = bnpos1.Text
            newCust("ex8") = autopos.Text
            newCust("ex9") = bit.Text
            newCust("ex10") = txtmstyle.Text
            newCust("ex11") = txttrans.Text

            ds.Tables("crawl4").Rows.Add(newCust)
            da.Update(ds, "crawl4")
            MsgBox("New File added Succesfully")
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
    ''' Company name editing opens only after the banner has been committed, which is shown by
    ''' btnComit being disabled.
    ''' </summary>
    Private Sub btnCN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCN.Click
        If btnComit.Enabled = True Then
            MsgBox("Please save Banner File")
        Else

            Piccn.Visible = False
            btnCN.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Width goes to txtcsw, then to both the banner and the PictureBox9 frame. The txtcsw change
    ''' handler sets the same widths again.
    ''' </summary>
    Private Sub TrackBar12_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar12.Scroll
        txtcsw.Text = TrackBar12.Value.ToString
        Label50.Text = TrackBar12.Value.ToString
        PictureBox9.Width = txtcsw.Text
        banner.Width = txtcsw.Text
    End Sub

    ''' <summary>
    ''' The trackbar value always converts back to a number, so both branches set Top to that value.
    ''' </summary>
    Private Sub TrackBar8_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar8.Scroll
        cnpos.Text = TrackBar8.Value.ToString
        If cnpos.Text = "0" Then
            compname.Top = 0
        Else
            compname.Top = cnpos.Text
        End If
    End Sub

    ''' <summary>
    ''' Writing txtcsh and bnpos runs both change handlers, which set the banner and frame heights
    ''' from the same value.
    ''' </summary>
    Private Sub TrackBar14_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar14.Scroll
        txtcsh.Text = TrackBar14.Value.ToString
        Label55.Text = TrackBar14.Value.ToString
        bnpos.Text = txtcsh.Text
        PictureBox9.Height = txtcsh.Text
    End Sub

    ''' <summary>
    ''' Horizontal banner offset. It is stored in both txtcsa and bnpos1, and their change handlers
    ''' keep TrackBar1 and TrackBar15 in step.
    ''' </summary>
    Private Sub TrackBar15_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar15.Scroll
        txtcsa.Text = TrackBar15.Value.ToString
        Label59.Text = TrackBar15.Value.ToString
        PictureBox9.Left = txtcsa.Text
        banner.Left = txtcsa.Text
        bnpos1.Text = txtcsa.Text
    End Sub

    ''' <summary>
    ''' Applies a typed or loaded height. The text must be numeric or the implicit conversion fails.
    ''' </summary>
    Private Sub txtcsh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcsh.TextChanged
        PictureBox9.Height = txtcsh.Text
        banner.Height = txtcsh.Text
    End Sub

    Private Sub banner_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub bnpos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Runs when a record loads or a trackbar writes bnpos. The banner is pinned to the top, and
    ''' the frame is sized from the banner's actual height.
    ''' </summary>
    Private Sub bnpos_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnpos.TextChanged
        banner.Height = bnpos.Text
        PictureBox9.Height = banner.Height
        Label14.Text = bnpos.Text
        banner.Top = 0
    End Sub

    ''' <summary>
    ''' Setting TrackBar15.Value from the text requires the number to lie within the trackbar's
    ''' Minimum to Maximum range. Otherwise the assignment throws.
    ''' </summary>
    Private Sub txtcsa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcsa.TextChanged
        TrackBar15.Value = txtcsa.Text
        PictureBox9.Left = txtcsa.Text
        banner.Left = txtcsa.Text
    End Sub

    Private Sub txtcsw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcsw.TextChanged
        PictureBox9.Width = txtcsw.Text
        banner.Width = txtcsw.Text
    End Sub

    ''' <summary>
    ''' Keeps the left offset the same in three places: TrackBar1, the banner and txtcsa. The value
    ''' must fit TrackBar1's range.
    ''' </summary>
    Private Sub bnpos1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnpos1.TextChanged
        TrackBar1.Value = bnpos1.Text
        banner.Left = bnpos1.Text
        txtcsa.Text = bnpos1.Text
    End Sub

    ''' <summary>
    ''' Moves the banner and its frame together, and bnpos1's handler copies the value on to txtcsa.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        bnpos1.Text = TrackBar1.Value.ToString
        Label4.Text = TrackBar1.Value.ToString
        banner.Left = bnpos1.Text
        PictureBox9.Left = bnpos1.Text
    End Sub

    ''' <summary>
    ''' A company name path shows its player at a fixed 1280x70 and hides the banner. The vertical
    ''' position is taken from cnpos, which must be numeric.
    ''' </summary>
    Private Sub txtcn_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcn.TextChanged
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
    ''' PictureBox.Load reads the file at once, so a missing or unreadable path raises an error here
    ''' rather than later.
    ''' </summary>
    Private Sub txtsc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsc.TextChanged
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
    ''' The left logo replaces the banner in the preview, and its horizontal offset comes from
    ''' lg1pos.
    ''' </summary>
    Private Sub txtlg1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlg1.TextChanged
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
    ''' Same as the left logo, using the second player and lg2pos.
    ''' </summary>
    Private Sub txtlg2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlg2.TextChanged
        If txtlg2.Text = "0" Then
            AxWindowsMediaPlayer3.Visible = False
        Else
            AxWindowsMediaPlayer3.Visible = True
            banner.Visible = False
            AxWindowsMediaPlayer3.URL = txtlg2.Text
            AxWindowsMediaPlayer3.Left = lg2pos.Text
        End If
    End Sub 'txtlg2_TextChanged

    Private Sub txtcname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub



    ''' <summary>
    ''' Picks the scroll GIF. While the banner is unsaved, only a warning appears and the dialog
    ''' still opens. Button13 is enabled only once the banner has been committed.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim fd As OpenFileDialog = New OpenFileDialog()

        If btnComit.Enabled = True Then
            MsgBox("Please save Banner File")
        Else
            Button13.Enabled = True
        End If

        fd = New System.Windows.Forms.OpenFileDialog()
        fd.Title = "Scroll"
        fd.InitialDirectory = "d:\channelHD\Scroll\"
        fd.Filter = "Image Files(*.gif)|*.gif"


        If fd.ShowDialog() = DialogResult.OK Then
            Pic.Visible = True
            Pic.ImageLocation = fd.FileName
            ' Writing the path runs txtsc_TextChanged, which loads the image again and hides the
            ' banner.
            txtsc.Text = fd.FileName
            Pic.Top = scpos.Text
        End If
    End Sub

    ''' <summary>
    ''' Picks the company name .swf. Setting txtcn then runs its change handler, which hides the
    ''' banner.
    ''' </summary>
    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim fd As OpenFileDialog = New OpenFileDialog()
        fd = New OpenFileDialog()
        fd.Title = "Company Name"
        fd.InitialDirectory = "D:\channelHD\Company Name"
        fd.Filter = "Image Files(*.swf)|*.swf"


        If fd.ShowDialog() = DialogResult.OK Then
            compname.Visible = True
            compname.Width = 1280
            compname.Height = 70
            compname.URL = fd.FileName
            txtcn.Text = fd.FileName
            compname.Top = cnpos.Text
        End If
    End Sub

    ''' <summary>
    ''' Picks the left logo and places it at the offset currently in lg1pos.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim fd As OpenFileDialog = New OpenFileDialog()
        fd = New OpenFileDialog()
        fd.Title = "Company Logo (Left)"
        fd.InitialDirectory = "d:\channelHD\Company Logo L\"
        fd.Filter = "Image Files(*.swf)|*.swf"

        If fd.ShowDialog() = DialogResult.OK Then
            AxWindowsMediaPlayer2.Visible = True
            AxWindowsMediaPlayer2.URL = fd.FileName
            txtlg1.Text = fd.FileName
            AxWindowsMediaPlayer2.Left = lg1pos.Text
        End If
    End Sub

    ''' <summary>
    ''' Picks the right logo and places it at the offset currently in lg2pos.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim fd As OpenFileDialog = New OpenFileDialog()
        fd = New OpenFileDialog()
        fd.Title = "Company Logo (Right)"
        fd.InitialDirectory = "d:\channelHD\Company Logo R\"
        fd.Filter = "Image Files(*.swf)|*.swf"

        If fd.ShowDialog() = DialogResult.OK Then
            AxWindowsMediaPlayer3.Visible = True
            AxWindowsMediaPlayer3.URL = fd.FileName
            txtlg2.Text = fd.FileName
            AxWindowsMediaPlayer3.Left = lg2pos.Text

        End If
    End Sub

    ''' <summary>
    ''' Vertical offset of the scroll image, stored in scpos so it is saved with the row.
    ''' </summary>
    Private Sub TrackBar4_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar4.Scroll
        scpos.Text = TrackBar4.Value.ToString
        If scpos.Text = "0" Then
            Pic.Top = 0
        Else
            Pic.Top = scpos.Text
        End If
    End Sub

    ''' <summary>
    ''' Horizontal offset of the left logo, stored in lg1pos, which txtlg1_TextChanged and
    ''' Button12_Click read back.
    ''' </summary>
    Private Sub TrackBar6_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar6.Scroll
        lg1pos.Text = TrackBar6.Value.ToString
        If lg1pos.Text = "0" Then
            AxWindowsMediaPlayer2.Left = 0
        Else
            AxWindowsMediaPlayer2.Left = lg1pos.Text
        End If
    End Sub

End Class
