' Edits and plays back a list of crawl settings kept in the crawl2 table of an Access database.
' Trackbars and position text boxes stay in step, and each change moves a picture strip or one of
' the media players. New settings are saved as a row, and the table is reloaded so that MaxRows
' and inc point at the last record. Playback is a chain of timers sharing inc: Timer8 or Timer7
' picks a record, Timer5 starts the banner or the scrolling strip, Timer2 and Timer3 watch for the
' end, and then Timer6 (which advances) or Timer10 takes over. Button18 halts every timer in the
' chain.
Imports System.Data.OleDb
Partial Public Class Crawlsettings2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' inc is the zero-based index of the record on show and MaxRows is the row count of crawl2;
    ''' the timers compare inc with MaxRows - 1 to tell when the last record is reached.
    ''' </summary>
    Dim inc, MaxRows As Integer
    Dim con As New OleDb.OleDbConnection
    Dim dbProvider As String
    Dim dbSource As String
    Dim ds As New DataSet
    Dim da As OleDb.OleDbDataAdapter
    ''' <summary>
    ''' k and l hold the crawl step in pixels and the Timer3 interval in milliseconds, re-read from
    ''' speed and bit on each Timer3 tick.
    ''' </summary>
    Dim k As Integer
    Dim l As Integer

    Friend WithEvents txtcsw As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    ''' <summary>
    ''' The pos boxes hold positions as numeric text; their TextChanged handlers push each value
    ''' into the matching trackbar and control, so loading a record restores the layout.
    ''' </summary>
    Friend WithEvents bnpos As System.Windows.Forms.TextBox
    Friend WithEvents lg2pos As System.Windows.Forms.TextBox
    Friend WithEvents lg1pos As System.Windows.Forms.TextBox
    Friend WithEvents scpos As System.Windows.Forms.TextBox
    Friend WithEvents cnpos As System.Windows.Forms.TextBox
    Friend WithEvents bnpos1 As System.Windows.Forms.TextBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Piccn As System.Windows.Forms.PictureBox
    Friend WithEvents Picbn As System.Windows.Forms.PictureBox
    Friend WithEvents btnedit As System.Windows.Forms.Button
    Friend WithEvents btnAddNew1 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Timer7 As System.Windows.Forms.Timer
    Friend WithEvents autopos As System.Windows.Forms.TextBox
    Friend WithEvents datapos As System.Windows.Forms.TextBox
    Friend WithEvents bit As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Lets the user pick the left logo clip and loads it muted into AxWindowsMediaPlayer2. The
    ''' path is kept in txtlg1 for saving, and the player is placed at the offset in lg1pos with a
    ''' fixed 200 by 140 size.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim OpenFileDialog1 As New OpenFileDialog
        OpenFileDialog1 = New OpenFileDialog
        OpenFileDialog1.Title = "Company Logo (Left)"
        OpenFileDialog1.InitialDirectory = "d:\channelHD\Company Logo L\"
        OpenFileDialog1.Filter = "Video Files(*.mp4)|*.mp4|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.dat)|*.dat|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(*.mpeg)|*.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.webm)|*.webm|All Files(*.*)|*.*"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            AxWindowsMediaPlayer2.Visible = True
            AxWindowsMediaPlayer2.URL = OpenFileDialog1.FileName
            txtlg1.Text = OpenFileDialog1.FileName
            AxWindowsMediaPlayer2.settings.mute = True
            ' lg1pos text is converted to an integer implicitly, so it must hold a number here.
            AxWindowsMediaPlayer2.Left = lg1pos.Text
            AxWindowsMediaPlayer2.Width = 200
            AxWindowsMediaPlayer2.Height = 140
        End If
    End Sub


    ''' <summary>
    ''' Same steps as Button12_Click, for the right logo, using AxWindowsMediaPlayer3, txtlg2 and
    ''' lg2pos.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim OpenFileDialog1 As New OpenFileDialog
        OpenFileDialog1 = New OpenFileDialog
        OpenFileDialog1.Title = "Company Logo (Right)"
        OpenFileDialog1.InitialDirectory = "d:\channelHD\Company Logo R\"
        OpenFileDialog1.Filter = "Video Files(*.mp4)|*.mp4|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.dat)|*.dat|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(*.mpeg)|*.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.webm)|*.webm|All Files(*.*)|*.*"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            AxWindowsMediaPlayer3.Visible = True
            AxWindowsMediaPlayer3.URL = OpenFileDialog1.FileName
            txtlg2.Text = OpenFileDialog1.FileName
            AxWindowsMediaPlayer3.settings.mute = True
            AxWindowsMediaPlayer3.Left = lg2pos.Text
            AxWindowsMediaPlayer3.Width = 200
            AxWindowsMediaPlayer3.Height = 140
        End If
    End Sub

    ''' <summary>
    ''' Copies the trackbar position into scpos and sets the strip's top from it; writing scpos also
    ''' fires scpos_TextChanged, which sets the same values again. Setting TrackBar4.Value in code
    ''' does not raise Scroll, so the two handlers don't loop.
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
    ''' Same pairing for the left logo: the trackbar value becomes lg1pos and the player's Left, and
    ''' lg1pos_TextChanged then writes the same value back.
    ''' </summary>
    Private Sub TrackBar6_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar6.Scroll
        lg1pos.Text = TrackBar6.Value.ToString

        If lg1pos.Text = "0" Then
            AxWindowsMediaPlayer2.Left = 0
        Else
            AxWindowsMediaPlayer2.Left = lg1pos.Text
        End If

    End Sub


    Private Sub TrackBar10_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar10.Scroll
        lg2pos.Text = TrackBar10.Value.ToString
        If lg2pos.Text = "0" Then
            AxWindowsMediaPlayer3.Left = 0
        Else
            AxWindowsMediaPlayer3.Left = lg2pos.Text
        End If
    End Sub


    Private Sub scpos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scpos.TextChanged
        ' Empty text returns before the numeric conversions below, for example while the box is
        ' being cleared.
        If scpos.Text = "" Then Return
        ' A value outside TrackBar4's Minimum to Maximum range makes the trackbar raise an
        ' exception.
        TrackBar4.Value = scpos.Text
        Pic.Top = scpos.Text
    End Sub

    Private Sub Button15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lg1pos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lg1pos.TextChanged

        TrackBar6.Value = lg1pos.Text
        AxWindowsMediaPlayer2.Left = lg1pos.Text
    End Sub

    ''' <summary>
    ''' cnpos moves the compname player vertically, while lg1pos and lg2pos move the logo players
    ''' horizontally.
    ''' </summary>
    Private Sub cnpos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cnpos.TextChanged
        TrackBar8.Value = cnpos.Text
        compname.Top = cnpos.Text
    End Sub

    Private Sub lg2pos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lg2pos.TextChanged

        TrackBar10.Value = lg2pos.Text
        AxWindowsMediaPlayer3.Left = lg2pos.Text
    End Sub


    ''' <summary>
    ''' Saves the form as a new crawl2 row. Both branches do the same work: the first runs on an
    ''' empty table and the second when inc is not -1, so with rows present and inc at -1 nothing is
    ''' saved.
    ''' </summary>
    Private Sub Button15_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        If (MaxRows = "0") Then
            ' The command builder attaches to da and generates the INSERT that da.Update uses for
            ' the added row.
            Dim tmp As New OleDbCommandBuilder(da)
            Dim DtRw As DataRow = ds.Tables("crawl2").NewRow

            ' Column names don't match their contents: each media path is paired with its
            ' position. FirstName and Surname take the banner path and bnpos, Address1 and
            ' Address2 the company clip and cnpos, Address3 and Postcode the strip and scpos,
            ' Phone and Email the left logo, and ex1 to ex11 the right logo followed by txtcsw,
            ' txtcsh, txtcsa, speed, bnpos1, autopos, bit, txtmstyle and txttrans.
            DtRw.Item("FirstName") = txtbn.Text
            DtRw.Item("Surname") = bnpos.Text
            DtRw.Item("Address1") = txtcn.Text
            DtRw.Item("Address2") = cnpos.Text
            DtRw.Item("Address3") = txtsc.Text
            DtRw.Item("Postcode") = scpos.Text
            DtRw.Item("Phone") = txtlg1.Text
            DtRw.Item("Email") = lg1pos.Text
            DtRw.Item("ex1") = txtlg2.Text
            DtRw.Item("ex2") = lg2pos.Text
            DtRw.Item("ex3") = txtcsw.Text
            DtRw.Item("ex4") = txtcsh.Text
            DtRw.Item("ex5") = txtcsa.Text
            DtRw.Item("ex6") = speed.Text
            DtRw.Item("ex7") = bnpos1.Text
            DtRw.Item("ex8") = autopos.Text
            DtRw.Item("ex9") = bit.Text
            DtRw.Item("ex10") = txtmstyle.Text
            DtRw.Item("ex11") = txttrans.Text

            ds.Tables("crawl2").Rows.Add(DtRw)
            ' Sends the pending added row to the database; rows already loaded are not changed in
            ' the DataSet.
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
            ' Clearing before Fill keeps the reload from adding a second copy of the loaded rows.
            ' Afterwards inc points at the last row: with 3 rows plus the new one, MaxRows is 4,
            ' inc is 3 and both labels show 4.
            ds.Tables("crawl2").Clear()
            da.Fill(ds, "crawl2")
            MaxRows = ds.Tables("crawl2").Rows.Count()
            inc = MaxRows - 1
            Label10.Text = MaxRows
            Label9.Text = MaxRows
            con.Close()

            ' Returns the form to browse mode: adding and navigation are on again, while update,
            ' edit and delete stay off.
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

        ElseIf (inc <> -1) Then
            ' Same steps as the branch above, taken when a record is selected.
            Dim tmp As New OleDbCommandBuilder(da)
            Dim DtRw As DataRow = ds.Tables("crawl2").NewRow


            DtRw.Item("FirstName") = txtbn.Text
            DtRw.Item("Surname") = bnpos.Text
            DtRw.Item("Address1") = txtcn.Text
            DtRw.Item("Address2") = cnpos.Text
            DtRw.Item("Address3") = txtsc.Text
            DtRw.Item("Postcode") = scpos.Text
            DtRw.Item("Phone") = txtlg1.Text
            DtRw.Item("Email") = lg1pos.Text
            DtRw.Item("ex1") = txtlg2.Text
            DtRw.Item("ex2") = lg2pos.Text
            DtRw.Item("ex3") = txtcsw.Text
            DtRw.Item("ex4") = txtcsh.Text
            DtRw.Item("ex5") = txtcsa.Text
            DtRw.Item("ex6") = speed.Text
            DtRw.Item("ex7") = bnpos1.Text
            DtRw.Item("ex8") = autopos.Text
            DtRw.Item("ex9") = bit.Text
            DtRw.Item("ex10") = txtmstyle.Text
            DtRw.Item("ex11") = txttrans.Text

            ds.Tables("crawl2").Rows.Add(DtRw)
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
            MaxRows = ds.Tables("crawl2").Rows.Count()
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
    ''' Opens the settings tabs to change the shown record. Add, delete, navigation and playback
    ''' buttons are turned off, speed and bit become editable, and btnUpdate is made visible.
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
    ''' Prepares the form for a new entry: it jumps to the last record first, then fills every field
    ''' with defaults that Button15_Click_2 will save.
    ''' </summary>
    Private Sub btnAddNew1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew1.Click
        TabControl1.Visible = True


        ' Navigates only when the shown record is not already the last one.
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

        ' A media path of "0" means no clip: Timer5 hides the company player or either logo player
        ' when its path is "0".
        txtbn.Text = 0
        bnpos.Text = 0

        txtcn.Text = 0
        cnpos.Text = 0

        txtsc.Text = 0
        ' The default puts the strip 70 pixels from the top, via scpos_TextChanged.
        scpos.Text = 70

        txtlg1.Text = 0
        lg1pos.Text = 0
        txtlg2.Text = 0
        lg2pos.Text = 1122

        txtcsw.Text = 1280
        txtcsh.Text = 140
        txtcsa.Text = 0
        ' speed 6 and bit 10 feed Timer3: the strip moves 6 pixels on each tick, with ticks
        ' requested every 10 ms.
        speed.Text = 6
        bnpos1.Text = 0
        bit.Text = 10
        txttrans.Text = 1
        txtmstyle.Text = 0

        ' Hides the preview outputs so nothing from the previous record stays on screen while the
        ' new entry is typed.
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
    ''' Polls the banner until it stops, then clears its URL and hands over. With style 1, all
    ''' outputs are hidden and Timer10 is enabled; otherwise Timer6 advances to the next record. The
    ''' timer turns itself off, so each banner is handled once.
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
        End If
    End Sub

    ''' <summary>
    ''' Moves the strip left by speed pixels per tick until it has fully left the screen. For a
    ''' strip 1280 pixels wide starting at 1280, Left goes 1280, 1274, and so on; after 427 moves it
    ''' reaches -1282, which is not greater than -1280, so the next tick takes the reset branch.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        ' bit and speed are re-read every tick, so changing either takes effect while the strip is
        ' running.
        l = bit.Text
        k = speed.Text

        If Pic.Left > -Pic.Width Then
            Timer3.Interval = l
            Pic.Left = Pic.Left - k

            ' A player that finishes during the crawl is reloaded from its path and restarted,
            ' which loops the clips for as long as the strip is moving.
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
            ' Puts the strip back at x 1280 and clears all three clips, then picks the next timer
            ' by style the same way Timer2 does, but without hiding the outputs.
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

    ''' <summary>
    ''' Clears the current outputs and steps to the next record, then starts Timer5 to play it. At
    ''' the last record nothing advances and Timer4 stays enabled.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        banner.URL = ""
        Pic.Visible = False
        AxWindowsMediaPlayer2.URL = ""
        AxWindowsMediaPlayer3.URL = ""

        If (inc <> (MaxRows - 1)) Then
            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1
            Timer4.Enabled = False
            Timer5.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Starts output for the record at inc. The selected ListBox1 entry is replaced with the record
    ''' number from Label9, so the list holds the position that Button17 writes to file and Timer8
    ''' resumes from.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        ListBox1.Items.Remove(ListBox1.SelectedItem)
        datapos1.Text = Label9.Text

        ' If there is no record number, "1" is added instead.
        If datapos1.Text = "" Then
            ListBox1.Items.Add("1")
            ' Index 0 is selected after the add; when the list holds a single entry, that is the
            ' entry just added.
            ListBox1.SelectedIndex = "0"
        Else
            ListBox1.Items.Add(datapos1.Text)
            ListBox1.SelectedIndex = "0"
        End If

        Label6.Text = 0
        Label15.Text = 0

        ' A visible banner is sized to 1280 by 140 and played, with Timer2 watching for its end; a
        ' visible strip is run by Timer3. If neither is visible, Timer5 stays on and repeats these
        ' steps on its next tick.
        If banner.Visible = True Then

            banner.Height = 140
            banner.Width = 1280
            banner.Ctlcontrols.play()
            banner.settings.mute = True
            Timer2.Enabled = True
            Timer5.Enabled = False
        End If

        If Pic.Visible = True Then
            Pic.Left = 1280

            ' A path of "0" hides the player; any other path starts it muted. The logo players
            ' start with the URL they already hold, and Timer3 reloads them from txtlg1 and txtlg2
            ' once they stop.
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
    ''' Advances to the next record and restarts Timer5 on it; after the last record, Timer7 takes
    ''' over to wrap round.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        If (inc <> (MaxRows - 1)) Then
            inc = inc + 1
            NavigateRecords()
            Label9.Text = inc + 1
            Timer5.Enabled = True
            Timer6.Enabled = False

        Else

            Timer7.Enabled = True
            Timer6.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Restarts the list from the first record. With an empty table and inc at -1, nothing changes
    ''' and Timer7 stays enabled.
    ''' </summary>
    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        If MaxRows = "0" Then
            If (inc <> (MaxRows - 1)) Then
                inc = inc + 1
                NavigateRecords()
                Label9.Text = inc + 1
                Timer7.Enabled = False
                Timer5.Enabled = True
            End If
        Else
            If MaxRows > 0 Then
                inc = 0
                NavigateRecords()
                ' With a single record inc is 0 again, so txtbn_TextChanged_1 is called directly
                ' to run that handler even when the box text is unchanged.
                If MaxRows = 1 Then txtbn_TextChanged_1(txtbn, EventArgs.Empty)
                Label9.Text = inc + 1
                Timer7.Enabled = False
                Timer5.Enabled = True
            End If
        End If
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' Stops Timer2 to Timer7 and the slide timers so no later tick resumes playback. The strip
        ' and the players are left in their current state.
        Timer2.Enabled = False
        Timer3.Enabled = False
        Timer4.Enabled = False
        Timer5.Enabled = False
        Timer6.Enabled = False
        Timer7.Enabled = False
        Timer10.Enabled = False
        Timer11.Enabled = False
        ' Pulls the form back to x 0 if its left edge is off screen.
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
    ''' Starts playback: on its first tick, Timer8 picks the record from ListBox1.
    ''' </summary>
    Private Sub Button20_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click

        Timer8.Enabled = True
        crawl1.Enabled = True
    End Sub


    ''' <summary>
    ''' Writes every ListBox1 entry to datapos2.txt, one per line, then shows frmmain3 and closes
    ''' this form. The loop selects each index in turn; after the last item it sets SelectedIndex to
    ''' Items.Count, which throws, and the Catch closes the writer and restores the earlier
    ''' selection. With an empty list the first selection throws and the file is left empty.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim ndex As Integer = -1
        Dim const1 As Integer
        Dim sw As IO.StreamWriter
        sw = New IO.StreamWriter("D:\channelHD\data\datapos2.txt")
        const1 = ListBox1.SelectedIndex
        Try
            Do Until ndex = ListBox1.Items.Count
                ListBox1.SelectedIndex = ndex + 1
                sw.WriteLine(ListBox1.SelectedItem)
                ndex = ndex + 1

            Loop
        Catch ex1 As Exception
            sw.Close()
            ListBox1.SelectedIndex = const1

        End Try
        frmmain3.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' CheckState converts to 0 for Unchecked, 1 for Checked and 2 for Indeterminate, so autopos
    ''' gets "1" only when the box is ticked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        autopos.Text = CheckBox1.CheckState
    End Sub

    ''' <summary>
    ''' Only the value 1 ticks CheckBox1; any other number, including 2, unticks it.
    ''' </summary>
    Private Sub autopos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autopos.TextChanged
        If autopos.Text = 1 Then
            CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            CheckBox1.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
    End Sub

    Private Sub speed_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click

    End Sub


    ''' <summary>
    ''' datapos mirrors Label9 on the label's ChangeUICues event, not on each text change.
    ''' </summary>
    Private Sub Label9_ChangeUICues(sender As Object, e As UICuesEventArgs) Handles Label9.ChangeUICues
        datapos.Text = Label9.Text
    End Sub


    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click

    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click

    End Sub

    ''' <summary>
    ''' Resumes playback at the record number held in ListBox1: an entry of "3" gives inc 2 and
    ''' Label9 "3". The timer runs once, turning itself off after locking the editing buttons for
    ''' the run.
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
        Button16.Enabled = False
        Button17.Enabled = False
        btnUpdate.Enabled = False
        Timer8.Enabled = False
    End Sub

    Private Sub bit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bit.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' txtmstyle and CheckBox2 keep each other in step. Setting an unchanged Text or CheckState
    ''' raises no event, so the pair settles after one round: ticking CheckBox2 writes "1", whose
    ''' TextChanged sets Checked, which is already set.
    ''' </summary>
    Private Sub txtmstyle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmstyle.TextChanged
        If txtmstyle.Text = 1 Then
            CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            CheckBox2.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
    End Sub

    ''' <summary>
    ''' CheckState 1 (Checked) becomes "1", the value Timer2 and Timer3 test to choose Timer10 over
    ''' Timer6.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged

        txtmstyle.Text = CheckBox2.CheckState
    End Sub

End Class
