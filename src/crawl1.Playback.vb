' Drives the crawl form's record playback and its editor, and saves positions between runs.
' Position text boxes and track bars mirror each other and move the picture and media players, and
' Button15 appends the editor's values as a new AddressBook row and reloads the table. Playback is
' a chain of timers that hand off to each other by switching Enabled: Timer5 lays out and starts
' the current record, Timer2 or Timer3 run the banner or the moving picture, Timer10 and Timer11
' may slide the form out and back, and Timer6 or Timer7 step inc and restart Timer5. The state
' they share is inc and MaxRows, plus Label18 and Label19 for the form's left and top, and Label9,
' the one-based record number written to disk so Timer8 can resume from it.
Imports System.IO
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Management

Partial Public Class crawl1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writing scpos.Text also raises scpos_TextChanged, which applies the same value again; both
    ''' branches of the If leave Pic.Top equal to the track bar value.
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
    ''' As with TrackBar4, the text write raises lg1pos_TextChanged, so the first logo's Left is set
    ''' twice to the same value.
    ''' </summary>
    Private Sub TrackBar6_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar6.Scroll
        lg1pos.Text = TrackBar6.Value.ToString
        If lg1pos.Text = "0" Then
            AxWindowsMediaPlayer2.Left = 0
        Else
            AxWindowsMediaPlayer2.Left = lg1pos.Text
        End If
    End Sub

    ''' <summary>
    ''' Mirrors TrackBar6 for the second logo player, through lg2pos.
    ''' </summary>
    Private Sub TrackBar10_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar10.Scroll
        lg2pos.Text = TrackBar10.Value.ToString
        If lg2pos.Text = "0" Then
            AxWindowsMediaPlayer3.Left = 0
        Else
            AxWindowsMediaPlayer3.Left = lg2pos.Text
        End If
    End Sub

    Private Sub scpos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scpos.TextChanged
        ' TrackBar.Value throws when the text is not a number or falls outside the track bar's
        ' Minimum..Maximum, so only in-range integers from this box are applied.
        Dim v As Integer
        If Integer.TryParse(scpos.Text, v) AndAlso v >= TrackBar4.Minimum AndAlso v <= TrackBar4.Maximum Then
            TrackBar4.Value = v
            Pic.Top = v
        End If
    End Sub

    Private Sub Button15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Unlike scpos and cnpos, this relies on implicit conversion of the text, so the box must hold
    ''' a whole number inside TrackBar6's range or an exception is raised.
    ''' </summary>
    Private Sub lg1pos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lg1pos.TextChanged
        TrackBar6.Value = lg1pos.Text
        AxWindowsMediaPlayer2.Left = lg1pos.Text
    End Sub

    ''' <summary>
    ''' Same guarded pattern as scpos_TextChanged, but it moves compname vertically; text that is
    ''' not a number in TrackBar8's range is ignored.
    ''' </summary>
    Private Sub cnpos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cnpos.TextChanged
        Dim v As Integer
        If Integer.TryParse(cnpos.Text, v) AndAlso v >= TrackBar8.Minimum AndAlso v <= TrackBar8.Maximum Then
            TrackBar8.Value = v
            compname.Top = v
        End If
    End Sub

    ''' <summary>
    ''' Same unguarded conversion as lg1pos_TextChanged, against TrackBar10's range; btnAddNew1
    ''' writes 867 here, so that value has to lie within it.
    ''' </summary>
    Private Sub lg2pos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lg2pos.TextChanged
        TrackBar10.Value = lg2pos.Text
        AxWindowsMediaPlayer3.Left = lg2pos.Text
    End Sub

    Private Sub Button15_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click

        ' Both branches insert the same row. The field names come from the address-book table:
        ' FirstName holds the banner file, Surname its position, Address1/Address2 the company
        ' file and top, Address3/Postcode the crawl file and top, Phone/Email the first logo and
        ' left, ex1/ex2 the second logo and left, ex3 to ex5 the canvas width, height and the next
        ' field, ex6 the speed, ex7 the next field, ex8 auto position, ex9 the step interval,
        ' ex10 the motion style and ex11 the transparency.
        If MaxRows = "0" Then
            ' With an empty table the row is inserted whatever inc holds. The command builder
            ' generates the insert statement that Update runs for the added row, and each field is
            ' taken from its box's text.
            Dim objComBdr As New OleDbCommandBuilder(da)
            Dim newRow As DataRow
            newRow = ds.Tables("AddressBook").NewRow
            newRow("FirstName") = txtbn.Text
            newRow("Surname") = bnpos.Text
            newRow("Address1") = txtcn.Text
            newRow("Address2") = cnpos.Text
            newRow("Address3") = txtsc.Text
            newRow("Postcode") = scpos.Text
            newRow("Phone") = txtlg1.Text
            newRow("Email") = lg1pos.Text
            newRow("ex1") = txtlg2.Text
            newRow("ex2") = lg2pos.Text
            newRow("ex3") = txtcsw.Text
            newRow("ex4") = txtcsh.Text
            newRow("ex5") = txtcsa.Text
            newRow("ex6") = speed.Text
            newRow("ex7") = bnpos1.Text
            newRow("ex8") = autopos.Text
            newRow("ex9") = bit.Text
            newRow("ex10") = txtmstyle.Text
            newRow("ex11") = txttrans.Text
            ' Rows.Add only marks the row as added in memory; the database changes when Update
            ' runs on the next line.
            ds.Tables("AddressBook").Rows.Add(newRow)
            da.Update(ds, "AddressBook")
            MsgBox("New File added Succesfully")




            ' The connection string is rebuilt from its provider and source parts before the Open
            ' further down.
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
            ' Clearing first makes Fill replace the cached rows rather than append reloaded copies
            ' after them. Afterwards inc points at the last row, the one just saved: with 3 rows
            ' before the insert, MaxRows becomes 4, inc 3, and both labels show 4.
            ds.Tables("AddressBook").Clear()
            da.Fill(ds, "AddressBook")
            MaxRows = (ds.Tables("AddressBook").Rows.Count)
            inc = MaxRows - 1
            Label10.Text = MaxRows
            Label9.Text = MaxRows

            con.Close()

            ' After a save the commit, update, edit and delete buttons are off, while the add
            ' button and the navigation buttons are on.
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
            'Create command builder object (auto generates Insert SQL)
            If inc = -1 Then

            Else
                ' When the table has rows but inc is -1 the click does nothing; otherwise the same
                ' insert, reload and button reset run as in the empty-table branch.
                Dim objComBdr As New OleDbCommandBuilder(da)


                Dim newRow As DataRow
                'Create a new record
                newRow = ds.Tables("AddressBook").NewRow
                'Start saving the new data
                newRow("FirstName") = txtbn.Text
                newRow("Surname") = bnpos.Text
                newRow("Address1") = txtcn.Text
                newRow("Address2") = cnpos.Text
                newRow("Address3") = txtsc.Text
                newRow("Postcode") = scpos.Text
                newRow("Phone") = txtlg1.Text
                newRow("Email") = lg1pos.Text
                newRow("ex1") = txtlg2.Text
                newRow("ex2") = lg2pos.Text
                newRow("ex3") = txtcsw.Text
                newRow("ex4") = txtcsh.Text
                newRow("ex5") = txtcsa.Text
                newRow("ex6") = speed.Text
                newRow("ex7") = bnpos1.Text
                newRow("ex8") = autopos.Text
                newRow("ex9") = bit.Text
                newRow("ex10") = txtmstyle.Text
                newRow("ex11") = txttrans.Text
                'Add the new record to the end of the dataset
                ds.Tables("AddressBook").Rows.Add(newRow)
                'After saving the changes the dataset use this
                'method. Remember to specify the datatable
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
                ' Same reload as above: the count, inc and both labels are refreshed from the
                ' table.
                ds.Tables("AddressBook").Clear()
                da.Fill(ds, "AddressBook")
                MaxRows = (ds.Tables("AddressBook").Rows.Count)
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


        End If


    End Sub

    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click

        ' Enters edit mode: btnedit is hidden and btnUpdate shown, navigation and playback buttons
        ' are locked, and speed and bit become editable.
        TabControl1.Visible = True

        btnAddNew1.Enabled = False
        btnedit.Visible = False
        btnDelete.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False
        Button10.Enabled = False
        Button16.Enabled = False
        Button17.Enabled = False
        Button18.Enabled = False
        Button19.Enabled = False
        speed.Enabled = True
        bit.Enabled = True
        Piccn.Visible = False
        Picbn.Visible = False
        btnUpdate.Visible = True


    End Sub

    Private Sub btnAddNew1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew1.Click

        TabControl1.Visible = True


        ' Moves to the last record before the editor is filled, calling NavigateRecords only when
        ' inc is elsewhere.
        If inc = MaxRows - 1 Then

        Else

            inc = MaxRows - 1
            NavigateRecords()
        End If

        btnAddNew1.Enabled = False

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
        ' Each write raises that box's TextChanged handler when the text changes, so scpos 70 and
        ' lg2pos 867 also move TrackBar4 with Pic and TrackBar10 with the second logo. The
        ' defaults give a 1280 by 140 canvas, speed 6 and bit 10, which Timer3 later uses as its
        ' step and interval.
        txtbn.Text = 0
        bnpos.Text = 0
        txtcn.Text = 0
        cnpos.Text = 0
        txtsc.Text = 0
        scpos.Text = 70
        txtlg1.Text = 0
        lg1pos.Text = 0
        txtlg2.Text = 0
        lg2pos.Text = 867
        txtcsw.Text = 1280
        txtcsh.Text = 140
        txtcsa.Text = 0
        speed.Text = 6
        bnpos1.Text = 0
        bit.Text = 10
        banner.Visible = False
        Pic.Visible = False
        AxWindowsMediaPlayer2.Visible = False
        AxWindowsMediaPlayer3.Visible = False


    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click

    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ' Polls the banner player; once it reports Stopped, the URL is cleared and the record
        ' ends. Timer2 then turns itself off, so it fires only until the stop is seen.
        If banner.playState = WMPLib.WMPPlayState.wmppsStopped Then
            banner.URL = ""
            ' With txtmstyle 1 the form first slides out through Timer10; otherwise Timer6 moves
            ' straight to the next record. The text is compared as a number, so it must hold one.
            If txtmstyle.Text = 1 Then
                Timer10.Enabled = True

            Else
                Timer6.Enabled = True
            End If

            Timer2.Enabled = False
        End If
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick


        ' Each tick reads the interval from bit and the step from speed, so edits to either take
        ' effect while the crawl runs.
        l = bit.Text
        k = speed.Text

        ' The picture keeps moving while any part of it is still right of the form's left edge.
        ' Example: Pic.Width 2000, starting at Left 1280, step 6: Left passes -2000 on the 547th
        ' tick (reaching -2002), and the next tick takes the Else branch.
        If Pic.Left > 0 - Pic.Width Then
            Timer3.Interval = l

            Pic.Left = Pic.Left - k
            ' Timer16 is re-armed on every tick, so all four players are muted once more shortly
            ' after.
            Timer16.Enabled = True


            ' Each player that has stopped gets its file again and restarts muted, so the company
            ' name and logos loop for as long as the picture moves.
            If compname.playState = WMPLib.WMPPlayState.wmppsStopped Then
                compname.URL = txtcn.Text


                compname.Ctlcontrols.play()
                compname.settings.mute = True
            End If

            If AxWindowsMediaPlayer2.playState = WMPLib.WMPPlayState.wmppsStopped Then
                AxWindowsMediaPlayer2.URL = txtlg1.Text
                AxWindowsMediaPlayer2.Ctlcontrols.play()
                AxWindowsMediaPlayer2.settings.mute = True
            End If

            If AxWindowsMediaPlayer3.playState = WMPLib.WMPPlayState.wmppsStopped Then
                AxWindowsMediaPlayer3.URL = txtlg2.Text
                AxWindowsMediaPlayer3.Ctlcontrols.play()
                AxWindowsMediaPlayer3.settings.mute = True
            End If

        Else
            ' Parks the picture at 1280 for its next run and clears the players' URLs, then picks
            ' the same exit as Timer2.
            Pic.Left = 1280
            compname.URL = ""
            AxWindowsMediaPlayer2.URL = ""
            AxWindowsMediaPlayer3.URL = ""

            If txtmstyle.Text = 1 Then
                Timer10.Enabled = True


            Else
                Timer6.Enabled = True
            End If
            Timer3.Enabled = False
        End If

    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        ' Ends the current record and advances one. At the last index it only clears the media and
        ' stays enabled, without the wrap to the first record that Timer7 performs.
        banner.URL = ""
        Pic.Visible = False
        AxWindowsMediaPlayer2.URL = ""
        AxWindowsMediaPlayer3.URL = ""
        If inc = MaxRows - 1 Then
        Else
            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1
            Timer4.Enabled = False
            Timer5.Enabled = True
        End If

    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick

        ' With no rows there is nothing to play: a message is shown and End terminates the whole
        ' application.
        If MaxRows = "0" Then
            MsgBox("Please Settings Crawler")
            End
        End If

        ' Left comes from ListBox47 and top from the first ListBox3 item. Both pass through
        ' Label18 and Label19, which MouseUp and Timer11 also use.
        Label18.Text = ListBox47.Text
        ListBox3.SelectedIndex = "0"
        Label19.Text = ListBox3.Text
        ' The form is sized to PictureBox9 plus 2 pixels of height. With autopos 1 it sits at 720
        ' minus that height: for a PictureBox9 height of 138, n is 140 and Top is 580.
        n = 2 + PictureBox9.Height
        Me.Height = n
        Me.Width = PictureBox9.Width
        Me.Left = Label18.Text
        ' Opacity is read from txttrans, so that box must hold a number.
        Me.Opacity = txttrans.Text
        If autopos.Text = 1 Then
            Me.Top = 720 - n
        Else
            Me.Top = Label19.Text
        End If
        Label6.Text = 0
        Label15.Text = 0
        ' Timer15 saves the position in both cases below. Timer5 disables itself only when the
        ' banner or Pic is visible, so with both hidden it repeats this layout on every tick.
        If banner.Visible = True Then
            Timer15.Enabled = True
            banner.Left = 0
            banner.Ctlcontrols.play()
            banner.settings.mute = True
            Timer2.Enabled = True
            Timer5.Enabled = False

        End If

        If Pic.Visible = True Then
            Timer15.Enabled = True
            ' The picture starts just past the form's right edge, and Timer3 moves it left from
            ' there.
            Pic.Left = Me.Width
            ' A file text of 0 marks an unused player, which is hidden rather than started.
            If txtcn.Text = "0" Then
                compname.Visible = False
            Else
                compname.URL = txtcn.Text
                compname.Ctlcontrols.play()
                compname.settings.mute = True
            End If

            If txtlg1.Text = "0" Then
                AxWindowsMediaPlayer2.Visible = False
            Else
                ' The logo players are played with whatever URL they already hold; Timer3 assigns
                ' their files once they report Stopped.
                AxWindowsMediaPlayer2.Ctlcontrols.play()
                AxWindowsMediaPlayer2.settings.mute = True
            End If

            If txtlg2.Text = "0" Then
                AxWindowsMediaPlayer3.Visible = False
            Else
                AxWindowsMediaPlayer3.Ctlcontrols.play()
                AxWindowsMediaPlayer3.settings.mute = True
            End If
            Timer3.Enabled = True
            Timer5.Enabled = False
        End If

    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick

        ' Steps to the next record and restarts Timer5; at the last index it hands over to Timer7
        ' instead.
        If inc = MaxRows - 1 Then
            Timer7.Enabled = True
            Timer6.Enabled = False
        Else
            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1
            Timer5.Enabled = True
            Timer6.Enabled = False
        End If
    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick

        ' With MaxRows 0 the test compares inc with -1: at -1 nothing happens and Timer7 stays
        ' enabled, and any other inc is stepped by one.
        If MaxRows = "0" Then
            If inc = MaxRows - 1 Then
            Else

                inc = inc + 1
                NavigateRecords()
                Label9.Text = inc + 1
                Timer7.Enabled = False
                Timer5.Enabled = True
            End If
        Else
            ' Otherwise playback wraps to the first record. When inc is already 0, as with a
            ' one-record table, txtbn_TextChanged_1 is also called directly after NavigateRecords.
            If inc = 0 Then
                NavigateRecords()
                txtbn_TextChanged_1(txtbn, EventArgs.Empty)
                Label9.Text = inc + 1
                Timer7.Enabled = False
                Timer5.Enabled = True
            Else

                inc = 0
                NavigateRecords()
                Label9.Text = inc + 1
                Timer7.Enabled = False
                Timer5.Enabled = True
            End If
        End If

    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' Stops the playback chain by disabling Timer2 to Timer7, Timer10 and Timer11, then
        ' unlocks the editing and navigation controls.
        Timer2.Enabled = False
        Timer3.Enabled = False
        Timer4.Enabled = False
        Timer5.Enabled = False
        Timer6.Enabled = False
        Timer7.Enabled = False
        Timer10.Enabled = False
        Timer11.Enabled = False
        btnAddNew1.Enabled = True
        btnedit.Enabled = True
        btnDelete.Enabled = True
        Button7.Enabled = True
        Button8.Enabled = True
        Button9.Enabled = True
        Button10.Enabled = True
        Button16.Enabled = True
        Button17.Enabled = True
        Button18.Enabled = True
        Piccn.Visible = True
        Picbn.Visible = True
        btnUpdate.Enabled = True

    End Sub

    Private Sub Button20_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click

        ' Shows the current zero-based inc.
        Label21.Text = inc
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click

        ' Writes every ListBox1 item to the position file by selecting each index in turn. The
        ' loop ends through the Catch: selecting index Count throws ArgumentOutOfRangeException,
        ' and only there is the writer closed and the earlier selection restored. End then
        ' terminates the application.
        Dim i As Integer = -1
        Dim F As StreamWriter = New StreamWriter("D:\channelHD\data\datapos.txt")
        Dim currsel As Integer = ListBox1.SelectedIndex
        Try
            Do
                ListBox1.SelectedIndex = i + 1
                F.WriteLine(ListBox1.SelectedItem)
                i = i + 1
            Loop Until i = ListBox1.Items.Count
        Catch ex As Exception
            F.Close()
            ListBox1.SelectedIndex = currsel
        End Try
        End

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' CheckState Checked is 1 and Unchecked is 0, so autopos receives 1 or 0.
        ' autopos_TextChanged sets the box back, and the echo stops because neither event fires
        ' when the value is unchanged.
        autopos.Text = CheckBox1.CheckState

    End Sub

    Private Sub autopos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autopos.TextChanged
        ' Any number other than 1 unchecks the box; the text must be numeric for this comparison.
        If autopos.Text = 1 Then
            CheckBox1.CheckState = CheckState.Checked
        Else
            CheckBox1.CheckState = CheckState.Unchecked
        End If
    End Sub

    Private Sub speed_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click

    End Sub

    Private Sub Label9_ChangeUICues(ByVal sender As System.Object, ByVal e As System.Windows.Forms.UICuesEventArgs) Handles Label9.ChangeUICues
        ' Copies the one-based record number from Label9 into datapos.
        datapos.Text = Label9.Text

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click

    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click

    End Sub

    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        ' When ListBox1 shows no text, 1 is added; otherwise datapos1's text is. Both branches
        ' select index 0, whose text is read as a one-based record number: "3" gives inc 2 and
        ' Label9 3.
        If ListBox1.Text = "" Then
            ListBox1.Items.Add("1")
            ListBox1.SelectedIndex = "0"
        Else
            ListBox1.Items.Add(datapos1.Text)
            ListBox1.SelectedIndex = "0"
        End If

        inc = ListBox1.Text - 1
        NavigateRecords()

        Label9.Text = inc + 1
        ' Editing and navigation stay locked during playback, while Button17 stays available.
        ' Timer5 then lays out and plays the chosen record.
        btnAddNew1.Enabled = False

        btnedit.Enabled = False
        btnDelete.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False
        Button10.Enabled = False

        Button16.Enabled = False
        Button17.Enabled = True
        btnUpdate.Enabled = False
        Timer8.Enabled = False
        Timer5.Enabled = True

    End Sub

    Private Sub bit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bit.SelectedIndexChanged

    End Sub

    Private Sub crawl1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown

        Try

            ' Keeps the pointer's offset inside the form at press time, so MouseMove can hold that
            ' point under the pointer.
            izquierda = e.X
            alto = e.Y


        Catch ex As Exception

        End Try

    End Sub


    Private Sub crawl1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        If e.Button = Windows.Forms.MouseButtons.Left Then

            ' Example: pressed at X 30 and now at X 45, the form moves 15 pixels right, which
            ' brings the pressed point back under the pointer.
            Me.Location = New Point(Me.Left + e.X - izquierda, Me.Top + e.Y - alto)

        End If

    End Sub
    Private Sub crawl1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        Dim r As Rectangle
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.Cursor = Cursors.SizeAll

            ' The dropped location becomes the stored left and top that Timer5 and Timer11 read
            ' back.
            Label18.Text = Me.Location.X.ToString()
            Label19.Text = Me.Location.Y.ToString()
        End If
        If no Then

            Cursor.Clip = r

            no = False


        End If

        Me.Cursor = Cursors.Default
        ' The left is written to the left-position file through ListBox2, with the same
        ' Catch-terminated loop as Button17; the top is written by Timer9, enabled at the end.
        ListBox2.Items.Clear()
        ListBox3.Items.Clear()
        ListBox2.Items.Add(Label18.Text)
        ListBox3.Items.Add(Label19.Text)

        Dim i As Integer
        i = -1
        Dim F As StreamWriter = New StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
        Dim currsel As Integer = ListBox2.SelectedIndex
        Try
            Do
                ListBox2.SelectedIndex = i + 1
                F.WriteLine(ListBox2.SelectedItem)
                i = i + 1
            Loop Until i = ListBox2.Items.Count
        Catch ex As Exception
            F.Close()
            ListBox2.SelectedIndex = currsel
        End Try

        ' Selecting index 0 raises ListBox2_SelectedIndexChanged, which copies that item back into
        ' Label18.
        ListBox2.SelectedIndex = "0"


        Timer9.Enabled = True

    End Sub

    Private Sub Timer9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer9.Tick
        Dim r As Rectangle
        If no Then

            Cursor.Clip = r

            no = False


        End If

        ' One-shot companion to MouseUp that writes Label19, the form's top, to the top-position
        ' file through ListBox3, then turns itself off.
        Me.Cursor = Cursors.Default
        ListBox3.Items.Clear()
        ListBox3.Items.Add(Label19.Text)

        Dim i As Integer
        i = -1
        Dim F As StreamWriter = New StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
        Dim currsel As Integer = ListBox3.SelectedIndex
        Try
            Do
                ListBox3.SelectedIndex = i + 1
                F.WriteLine(ListBox3.SelectedItem)
                i = i + 1
            Loop Until i = ListBox3.Items.Count
        Catch ex As Exception
            F.Close()
            ListBox3.SelectedIndex = currsel
        End Try

        ListBox3.SelectedIndex = "0"

        Timer9.Enabled = False

    End Sub

    Private Sub Timer10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer10.Tick

        ' Slides the form out to the left 100 pixels per tick. Example: from Left 0 with Width
        ' 1280, the 13th tick reaches -1300, and the next one snaps to -1280 exactly, so Timer11
        ' starts one full width off-screen.
        If Me.Left > 0 - Me.Width Then

            Timer10.Interval = 1

            Me.Left = Me.Left - 100
        Else

            Me.Left = 0 - Me.Width
            Timer11.Enabled = True
            Timer10.Enabled = False
        End If


    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txttrans_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttrans.TextChanged

    End Sub

    Private Sub Timer11_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer11.Tick
        ' Hides all media, then slides the form back 50 pixels per tick and snaps it to Label18.
        ' Example: from -1280 the 26th tick reaches 20, and the next tick sets Label18's value
        ' before Timer6 moves to the next record.
        banner.Visible = False
        compname.Visible = False
        AxWindowsMediaPlayer2.Visible = False
        AxWindowsMediaPlayer3.Visible = False

        If Me.Left < 0 Then

            Timer11.Interval = 1
            Me.Left = Me.Left + 50
        Else

            Me.Left = Label18.Text
            Timer6.Enabled = True
            Timer11.Enabled = False
        End If

    End Sub

    Private Sub Timer12_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer12.Tick

        ' With no rows the form is moved to top 700 and left idle; otherwise Timer5 plays from the
        ' current inc.
        If MaxRows = 0 Then

            Me.Top = 700
            Timer12.Enabled = False
        Else
            Timer5.Enabled = True
            Timer12.Enabled = False
        End If
    End Sub

    Private Sub Timer13_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer13.Tick

        ' Same check as Timer12, but playback goes through Timer8 so it resumes from the saved
        ' record number.
        If MaxRows = 0 Then
            Me.Top = 700
            Timer13.Enabled = False
        Else
            Timer8.Enabled = True
            Timer13.Enabled = False
        End If

    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        ' Any selection in ListBox2 becomes the form's left for the next layout.
        Label18.Text = ListBox2.Text
    End Sub

    Private Sub datapos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datapos.TextChanged

    End Sub

    Private Sub Timer14_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub txtmstyle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmstyle.TextChanged

    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' Re-applies the selected ListBox3 item as the top that Timer5 uses.
        Label19.Text = ListBox3.Text

    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged

    End Sub

    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click

    End Sub

    Private Sub ListBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub

    Private Sub Timer14_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer14.Tick


    End Sub

    Private Sub Timer15_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer15.Tick

        ' Saves Label9, the one-based number of the record now playing, as the only line of the
        ' position file so Timer8 can resume there. The write loop ends through the Catch as in
        ' Button17.
        ListBox1.Items.Clear()
        ListBox1.Items.Add(Label9.Text)
        ListBox1.SelectedIndex = 0

        Dim i As Integer = -1
        Dim F As StreamWriter = New StreamWriter("D:\channelHD\data\datapos.txt")
        Dim currsel As Integer = ListBox1.SelectedIndex
        Try
            Do
                ListBox1.SelectedIndex = i + 1
                F.WriteLine(ListBox1.SelectedItem)
                i = i + 1
            Loop Until i = ListBox1.Items.Count
        Catch ex As Exception
            F.Close()
            ListBox1.SelectedIndex = currsel
        End Try

        ' ListBox2 and ListBox3 are then reset to the current left and top.
        ListBox2.Items.Clear()
        ListBox3.Items.Clear()
        ListBox2.Items.Add(Label18.Text)
        ListBox3.Items.Add(Label19.Text)
        Timer15.Enabled = False
    End Sub

    Private Sub Timer16_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer16.Tick
        ' One-shot mute of all four players; Timer3 re-arms it on every tick.
        banner.settings.mute = True
        compname.settings.mute = True
        AxWindowsMediaPlayer2.settings.mute = True
        AxWindowsMediaPlayer3.settings.mute = True
        Timer16.Enabled = False
    End Sub


End Class
