Imports System.Data.OleDb
Partial Public Class Crawlsettings1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lets the user pick the company-name clip and shows it at once as a full-width strip 1280 by
    ''' 70, placed vertically at the value in cnpos; cnpos must hold an integer string, since its
    ''' text is converted implicitly to Top. The chosen path is also kept in txtcn, which the save
    ''' handler writes to Address1 and Timer3 and Timer5 reload from.
    ''' </summary>
    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim ofdcn As New OpenFileDialog
        ofdcn = New OpenFileDialog
        ofdcn.Title = "Company Name"

        ofdcn.InitialDirectory = "D:\channelHD\Company Name"
        ofdcn.Filter = "Video Files(*.mp4)|*.mp4|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.dat)|*.dat|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(*.mpeg)|*.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.webm)|*.webm|All Files(*.*)|*.*"
        If ofdcn.ShowDialog = Windows.Forms.DialogResult.OK Then
            compname.Visible = True
            compname.Width = 1280
            compname.Height = 70
            compname.URL = ofdcn.FileName
            txtcn.Text = ofdcn.FileName
            compname.Top = cnpos.Text

        End If
    End Sub

    ''' <summary>
    ''' Picks the left logo clip into AxWindowsMediaPlayer2 and keeps its path in txtlg1; the player
    ''' is muted and sized 200 by 140, and its horizontal position comes from lg1pos, which must
    ''' hold an integer string.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim ofdl1 As New OpenFileDialog
        ofdl1 = New OpenFileDialog
        ofdl1.Title = "Company Logo (Left)"

        ofdl1.InitialDirectory = "d:\channelHD\Company Logo L\"
        ofdl1.Filter = "Video Files(*.mp4)|*.mp4|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.dat)|*.dat|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(*.mpeg)|*.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.webm)|*.webm|All Files(*.*)|*.*"
        If ofdl1.ShowDialog = Windows.Forms.DialogResult.OK Then
            AxWindowsMediaPlayer2.Visible = True
            AxWindowsMediaPlayer2.URL = ofdl1.FileName
            txtlg1.Text = ofdl1.FileName
            AxWindowsMediaPlayer2.settings.mute = True
            AxWindowsMediaPlayer2.Left = lg1pos.Text
            AxWindowsMediaPlayer2.Width = 200
            AxWindowsMediaPlayer2.Height = 140
        End If
    End Sub

    ''' <summary>
    ''' Right-logo counterpart of Button12, using AxWindowsMediaPlayer3, txtlg2 and lg2pos.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim ofdl2 As New OpenFileDialog
        ofdl2 = New OpenFileDialog
        ofdl2.Title = "Company Logo (Right)"

        ofdl2.InitialDirectory = "d:\channelHD\Company Logo R\"
        ofdl2.Filter = "Video Files(*.mp4)|*.mp4|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.dat)|*.dat|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(*.mpeg)|*.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.webm)|*.webm|All Files(*.*)|*.*"
        If ofdl2.ShowDialog = Windows.Forms.DialogResult.OK Then
            AxWindowsMediaPlayer3.Visible = True
            AxWindowsMediaPlayer3.URL = ofdl2.FileName
            txtlg2.Text = ofdl2.FileName
            AxWindowsMediaPlayer3.settings.mute = True
            AxWindowsMediaPlayer3.Left = lg2pos.Text
            AxWindowsMediaPlayer3.Width = 200
            AxWindowsMediaPlayer3.Height = 140
        End If
    End Sub

    ''' <summary>
    ''' Setting scpos here also raises scpos_TextChanged, which writes the same value back to
    ''' TrackBar4 and Pic.Top. Because the value is unchanged, that round trip does not loop.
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
    ''' For a nonzero value the player is moved by lg1pos_TextChanged, which fires when this line
    ''' changes the text.
    ''' </summary>
    Private Sub TrackBar6_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar6.Scroll
        lg1pos.Text = TrackBar6.Value.ToString
        If lg1pos.Text = "0" Then
            AxWindowsMediaPlayer2.Left = 0
        Else
        End If
    End Sub

    ''' <summary>
    ''' Moves the right logo with the trackbar. The new text also raises lg2pos_TextChanged, which
    ''' applies the same Left again.
    ''' </summary>
    Private Sub TrackBar10_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar10.Scroll
        lg2pos.Text = TrackBar10.Value.ToString
        If lg2pos.Text = "0" Then
            AxWindowsMediaPlayer3.Left = 0

        Else
            AxWindowsMediaPlayer3.Left = lg2pos.Text

        End If

    End Sub

    ''' <summary>
    ''' Keeps the scroll-text position box, TrackBar4 and Pic.Top in step. The empty-text guard lets
    ''' the box be cleared without converting "" to a number. Any other text must be an integer
    ''' inside TrackBar4's range, because assigning Value outside it throws.
    ''' </summary>
    Private Sub scpos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scpos.TextChanged
        If scpos.Text = "" Then Return
        TrackBar4.Value = scpos.Text
        Pic.Top = scpos.Text

    End Sub

    Private Sub Button15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Typed or loaded positions drive both the trackbar and the player. The text must be an
    ''' integer within TrackBar6's range, and the same holds for cnpos with TrackBar8 and lg2pos
    ''' with TrackBar10.
    ''' </summary>
    Private Sub lg1pos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lg1pos.TextChanged
        TrackBar6.Value = lg1pos.Text
        AxWindowsMediaPlayer2.Left = lg1pos.Text

    End Sub


    Private Sub cnpos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cnpos.TextChanged
        TrackBar8.Value = cnpos.Text
        compname.Top = cnpos.Text

    End Sub

    Private Sub lg2pos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lg2pos.TextChanged
        TrackBar10.Value = lg2pos.Text
        AxWindowsMediaPlayer3.Left = lg2pos.Text

    End Sub

    ''' <summary>
    ''' Saves the current settings as a new AddressBook row, then reloads the table and returns the
    ''' buttons to browsing state. Both branches run the same steps. The save runs when MaxRows is
    ''' "0" or inc is not -1; otherwise nothing happens.
    ''' </summary>
    Private Sub Button15_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        If MaxRows = "0" Then

            ' The command builder produces the INSERT command that da.Update needs for the added
            ' row. Without it Update has no command to run.
            Dim daCommandBuilder As OleDbCommandBuilder = New OleDbCommandBuilder(da)
            Dim newRow As DataRow = ds.Tables("AddressBook").NewRow()
            ' The AddressBook columns hold crawl settings rather than contact data. txtbn and
            ' bnpos go into FirstName and Surname, and the clip paths and positions go into
            ' Address1 to Email and ex1 and ex2. Crawl size, speed and interval go into ex3 to
            ' ex6, and the remaining options into ex7 to ex11.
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
            ds.Tables("AddressBook").Rows.Add(newRow)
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
            ' Clearing first makes the table hold only what Fill reads back, instead of adding the
            ' stored rows to those already in memory.
            ds.Tables("AddressBook").Clear()
            da.Fill(ds, "AddressBook")
            MaxRows = ds.Tables("AddressBook").Rows.Count
            ' Points the cursor at the last row read back. With 5 rows, inc becomes 4, and both
            ' labels show 5, which matches the 1-based inc + 1 shown by Label9 elsewhere.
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
            Dim daCommandBuilder As OleDbCommandBuilder = New OleDbCommandBuilder(da)
            Dim newRow As DataRow = ds.Tables("AddressBook").NewRow()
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
            ds.Tables("AddressBook").Rows.Add(newRow)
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
    ''' Opens the settings tabs for editing the loaded record. It disables navigation and playback
    ''' buttons so the record cannot change underneath the edit, and shows btnUpdate in place of
    ''' btnedit.
    ''' </summary>
    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        TabControl1.Visible = True
        btnAddNew1.Enabled = False
        btnedit.Visible = False
        btnDelete.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False
        Button10.Enabled = False
        Button15.Enabled = False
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

    ''' <summary>
    ''' Moves to the last record first when needed, then loads default values into every setting
    ''' field for a new entry. Each default passes through that field's TextChanged handler, where
    ''' one exists.
    ''' </summary>
    Private Sub btnAddNew1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew1.Click
        TabControl1.Visible = True
        If inc <> MaxRows - 1 Then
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


        ' "0" in txtcn, txtlg1 and txtlg2 means no clip; Timer5 hides the matching player when it
        ' sees that value.
        txtbn.Text = 0
        bnpos.Text = 0

        txtcn.Text = 0
        cnpos.Text = 0
        txtsc.Text = 0
        ' This also sets TrackBar4 and Pic.Top to 70 through scpos_TextChanged.
        scpos.Text = 70
        txtlg1.Text = 0
        lg1pos.Text = 0
        txtlg2.Text = 0
        ' This goes through lg2pos_TextChanged into TrackBar10.Value, so that trackbar's range
        ' must reach 1122.
        lg2pos.Text = 1122
        txtcsw.Text = 1280
        txtcsh.Text = 140
        txtcsa.Text = 0
        ' With speed 6 and bit 10, Timer3 moves the crawl 6 pixels left on each tick and sets its
        ' interval to 10 ms.
        speed.Text = 6
        bnpos1.Text = 0
        bit.Text = 10
        txttrans.Text = 1
        ' This unchecks CheckBox2 through txtmstyle_TextChanged. 0 selects the Timer6 path after a
        ' banner or crawl ends.
        txtmstyle.Text = 0

        banner.Visible = False

        Pic.Visible = False
        AxWindowsMediaPlayer2.Visible = False
        AxWindowsMediaPlayer3.Visible = False

    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click

    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Polls the banner until its playback stops, then hands off once and disables itself. Clearing
    ''' URL unloads the finished clip. If txtmstyle is 1, all players are hidden and Timer10 starts;
    ''' otherwise Timer6 advances to the next record.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If banner.playState = WMPLib.WMPPlayState.wmppsStopped Then
            banner.URL = ""

            If txtmstyle.Text = 1 Then
                banner.Visible = False
                Pic.Visible = False
                AxWindowsMediaPlayer2.Visible = False
                AxWindowsMediaPlayer3.Visible = False
                Timer10.Enabled = True
            Else
                Timer6.Enabled = True

            End If

            Timer2.Enabled = False
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Runs one step of the crawl. bit gives the tick interval in ms and speed gives the pixels
    ''' moved per step; both are read again on every tick, so changing them takes effect live. If
    ''' Pic is 1280 wide and starts at Left 1280, speed 6 ends the crawl after about 2560 / 6, or
    ''' 427, ticks.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        l = bit.Text
        k = speed.Text

        If Pic.Left > -Pic.Width Then
            Timer3.Interval = l
            Pic.Left = Pic.Left - k

            Timer12.Enabled = True
            ' The company-name and logo clips loop while the crawl runs: each stopped player is
            ' reloaded from its stored path and restarted muted.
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
            ' Once Pic has passed fully off the left edge, it is parked back at 1280 and the clips
            ' are unloaded. Control then passes to Timer10 or Timer6, as in Timer2.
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
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Unloads the current media and advances to the next record, then hands off to Timer5 to play
    ''' it. At the last record only the unloading runs, and Timer4 stays enabled.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        banner.URL = ""
        Pic.Visible = False
        AxWindowsMediaPlayer2.URL = ""
        AxWindowsMediaPlayer3.URL = ""

        If inc <> MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1

            Timer4.Enabled = False
            Timer5.Enabled = True
            Exit Sub
        End If
    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        ' ListBox1 holds the preview position, and Timer8 reads its text back as a 1-based record
        ' number. When datapos1.Text is empty, "1" is added instead of the
        ' record number.
        ListBox1.Items.Remove(ListBox1.SelectedItem)
        datapos1.Text = Label9.Text
        If datapos1.Text = "" Then

            ListBox1.Items.Add("1")
            ListBox1.SelectedIndex = "0"
        Else
            ListBox1.Items.Add(datapos1.Text)
            ListBox1.SelectedIndex = "0"

        End If

        ' If neither banner nor Pic is visible, neither branch below runs and Timer5 stays
        ' enabled, repeating these steps on the next tick.
        Label6.Text = 0
        Label15.Text = 0
        ' A visible banner plays at 1280 by 140, muted. Timer2 then waits for it to finish.
        If banner.Visible = True Then
            banner.Height = 140
            banner.Width = 1280
            banner.Ctlcontrols.play()
            banner.settings.mute = True
            Timer2.Enabled = True
            Timer5.Enabled = False
        End If

        ' A visible crawl starts from Left 1280 and is driven by Timer3. Each player whose stored
        ' path is "0" is hidden instead of played.
        If Pic.Visible = True Then
            Pic.Left = 1280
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

    ''' <summary>
    ''' Advances to the next record and lets Timer5 play it. At the last record it hands off to
    ''' Timer7, which wraps around. With MaxRows 3, inc goes 0 to 1 to 2, and then Timer7 sets it to
    ''' 0.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        Timer12.Enabled = True
        If inc <> MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1

            Timer5.Enabled = True
            Timer6.Enabled = False
            Exit Sub
        Else
            Timer7.Enabled = True
            Timer6.Enabled = False
            Exit Sub

        End If
    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        Timer12.Enabled = True
        ' With MaxRows "0", MaxRows - 1 is -1, so inc is advanced only while it is not -1. If it
        ' is -1, Timer7 stays enabled and checks again on the next tick.
        If MaxRows = "0" Then
            If inc <> MaxRows - 1 Then
                inc = inc + 1
                NavigateRecords()
                Label9.Text = inc + 1

                Timer7.Enabled = False
                Timer5.Enabled = True
                Exit Sub
            End If

        Else

            ' This wraps back to the first record. A single-record list replays that record.
            If inc <> 0 OrElse MaxRows = 1 Then
                inc = 0
                NavigateRecords()
                ' TextChanged does not fire when text is set to the value it already holds, so for
                ' a single record the txtbn handler is called directly.
                If MaxRows = 1 Then txtbn_TextChanged_1(txtbn, EventArgs.Empty)
                Label9.Text = inc + 1

                Timer7.Enabled = False
                Timer5.Enabled = True
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' The chain timers 2 to 7 and the slide timers 10 and 11 are stopped here, and a window slid
    ''' off to the left comes back. Timer8 and Timer12 keep their state.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Timer2.Enabled = False
        Timer3.Enabled = False
        Timer4.Enabled = False
        Timer5.Enabled = False
        Timer6.Enabled = False
        Timer7.Enabled = False
        Timer10.Enabled = False
        Timer11.Enabled = False
        If Me.Left < 0 Then Me.Left = 0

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

    ''' <summary>
    ''' Starts playback from the record number shown in ListBox1, with Timer8 doing the first
    ''' navigation.
    ''' </summary>
    Private Sub Button20_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Timer8.Enabled = True
        crawl1.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows frmmain3 before closing this form.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        frmmain3.Show()
        Close()
    End Sub

    ''' <summary>
    ''' Stores the check state as its number: Unchecked gives "0", Checked "1" and Indeterminate
    ''' "2". Setting autopos then runs autopos_TextChanged. That handler sets the same state again,
    ''' which raises no further CheckedChanged, so the pair does not loop.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        autopos.Text = CheckBox1.CheckState

    End Sub

    ''' <summary>
    ''' Any value other than 1 unchecks the box. "2" from an indeterminate state therefore becomes
    ''' Unchecked, and CheckBox1_CheckedChanged then rewrites autopos as "0". autopos must hold a
    ''' number, because the comparison converts the text.
    ''' </summary>
    Private Sub autopos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autopos.TextChanged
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

    ''' <summary>
    ''' ChangeUICues fires when focus or keyboard cues change, not on each text change. datapos
    ''' therefore follows Label9 only at those moments.
    ''' </summary>
    Private Sub Label9_ChangeUICues(ByVal sender As System.Object, ByVal e As System.Windows.Forms.UICuesEventArgs) Handles Label9.ChangeUICues
        datapos.Text = Label9.Text
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click

    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click

    End Sub

    ''' <summary>
    ''' Runs once per start. It converts ListBox1's text to a 0-based record index: "3" gives inc 2,
    ''' and Label9 shows 3 again. It then starts Timer5 and locks the editing and navigation buttons
    ''' until Button18 stops playback.
    ''' </summary>
    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        inc = ListBox1.Text - 1
        NavigateRecords()
        Label9.Text = inc + 1

        Timer5.Enabled = True
        btnAddNew1.Enabled = False
        btnedit.Enabled = False
        btnDelete.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False
        Button10.Enabled = False
        Button17.Enabled = False
        btnUpdate.Enabled = False
        Timer8.Enabled = False
    End Sub
    Private Sub bit_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bit.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Mirrors txtmstyle into CheckBox2. A value of 1 checks it, which makes Timer2 and Timer3 hand
    ''' off to Timer10 instead of Timer6. The text must be numeric for the comparison.
    ''' </summary>
    Private Sub txtmstyle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmstyle.TextChanged
        If txtmstyle.Text = 1 Then
            CheckBox2.CheckState = CheckState.Checked
        Else
            CheckBox2.CheckState = CheckState.Unchecked
        End If
    End Sub

    ''' <summary>
    ''' Writes "0" or "1" back to txtmstyle. The round trip through txtmstyle_TextChanged ends
    ''' because setting an unchanged CheckState raises no event.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        txtmstyle.Text = CheckBox2.CheckState

    End Sub
End Class
