' Stores crawl playback settings in the "crawl4" table of an Access file and plays the stored
' records one after another. Dialog handlers pick the company-name Flash clip and the left and
' right logo videos. Trackbars and position text boxes drive each other and the controls they
' place. Button15 adds the form's values as a new row and reloads the table through da. Playback
' is a chain of timers sharing inc and MaxRows: Timer5 starts a slide, Timer3 scrolls Pic, Timer6
' or Timer10 follows, and Timer7 wraps to the first record, with NavigateRecords called after
' every change of inc.
Imports System.Data.OleDb

Partial Public Class Crawlsettings4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Zero-based index of the record on show; Label9 displays inc + 1, and inc = MaxRows - 1 marks
    ''' the last record.
    ''' </summary>
    Dim inc As Integer 'integer increment.
    ''' <summary>
    ''' Row count of the crawl4 table, recomputed after every Fill; zero means the table is empty.
    ''' </summary>
    Dim MaxRows As Integer 'the total number of rows in the dataset
    ''' <summary>
    ''' Gets its connection string (ACE provider, crawl4.mdb) just before each open.
    ''' </summary>
    Dim con As New OleDbConnection 'variable for database connection.
    Dim dbProvider As String 'variable that holds what database provider we are using.
    Dim dbSource As String
    Dim ds As New DataSet ' virtual copy of the database table that we will fill
    ''' <summary>
    ''' Used both to Fill ds and, with an OleDbCommandBuilder attached, to push added rows back, so
    ''' it must already have a select command when Button15 runs.
    ''' </summary>
    Dim da As OleDbDataAdapter 'variable to fill the dataset and apply changes back to the file
    ''' <summary>
    ''' Pixels Pic moves per Timer3 tick, read from speed on every tick.
    ''' </summary>
    Dim k As Integer
    ''' <summary>
    ''' Timer3 interval in milliseconds, read from bit on every tick.
    ''' </summary>
    Dim l As Integer

    Friend WithEvents txtcsh As System.Windows.Forms.TextBox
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
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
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


    ''' <summary>
    ''' Loads a .swf into compname at full width (1280 x 70), keeps its path in txtcn for saving,
    ''' and places it vertically from cnpos.
    ''' </summary>
    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        'OPEN COMPANY NAME ANIMATION
        Dim openfileDialog1 As New OpenFileDialog
        openfileDialog1 = New OpenFileDialog
        openfileDialog1.Title = "Company Name"
        openfileDialog1.InitialDirectory = "D:\channelHD\Company Name"
        openfileDialog1.Filter = "Image Files(*.swf)|*.swf"
        If openfileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            compname.Visible = True
            compname.Width = 1280
            compname.Height = 70
            compname.URL = openfileDialog1.FileName
            txtcn.Text = openfileDialog1.FileName
            ' Relies on implicit string-to-Integer conversion, so non-numeric text in cnpos raises
            ' InvalidCastException.
            compname.Top = cnpos.Text
        End If
    End Sub

    ''' <summary>
    ''' Loads a muted 200 x 140 left logo, keeps the path in txtlg1 for saving and Timer3 restarts,
    ''' and places it horizontally from lg1pos.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        'OPEN COMPANY LOGO L
        Dim openfileDialog1 As New OpenFileDialog
        openfileDialog1 = New OpenFileDialog
        openfileDialog1.Title = "Company Logo (Left)"
        openfileDialog1.InitialDirectory = "d:\channelHD\Company Logo L\"
        openfileDialog1.Filter = "Video Files(*.mp4)|*.mp4|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.dat)|*.dat|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(*.mpeg)|*.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.webm)|*.webm|All Files(*.*)|*.*"
        If openfileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            AxWindowsMediaPlayer2.Visible = True
            AxWindowsMediaPlayer2.URL = openfileDialog1.FileName
            txtlg1.Text = openfileDialog1.FileName
            AxWindowsMediaPlayer2.settings.mute = True
            AxWindowsMediaPlayer2.Left = lg1pos.Text
            AxWindowsMediaPlayer2.Width = 200
            AxWindowsMediaPlayer2.Height = 140
        End If
    End Sub


    ''' <summary>
    ''' Right-logo twin of Button12, using txtlg2 and lg2pos.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        'OPEN COMPANY LOGO R
        Dim openfileDialog1 As New OpenFileDialog
        openfileDialog1 = New OpenFileDialog
        openfileDialog1.Title = "Company Logo (Right)"
        openfileDialog1.InitialDirectory = "d:\channelHD\Company Logo R\"
        openfileDialog1.Filter = "Video Files(*.mp4)|*.mp4|Video Files(*.avi)|*.avi|Video Files(*.mpg)|*.mpg|Video Files(*.mov)|*.mov|Video Files(*.mkv)|*.mkv|Video Files(*.dat)|*.dat|Video Files(*.flv)|*.flv|Video Files(*.3gp)|*.3gp|Video Files(*.rm)|*.rm|Video Files(*.mpeg)|*.mpeg|Video Files(*.mp3)|*.mp3|Video Files(*.webm)|*.webm|All Files(*.*)|*.*"
        If openfileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            AxWindowsMediaPlayer3.Visible = True
            AxWindowsMediaPlayer3.URL = openfileDialog1.FileName
            txtlg2.Text = openfileDialog1.FileName
            AxWindowsMediaPlayer3.settings.mute = True
            AxWindowsMediaPlayer3.Left = lg2pos.Text
            AxWindowsMediaPlayer3.Width = 200
            AxWindowsMediaPlayer3.Height = 140
        End If
    End Sub

    ''' <summary>
    ''' Writing scpos.Text also fires scpos_TextChanged, which sets TrackBar4 and Pic.Top again from
    ''' the same value.
    ''' </summary>
    Private Sub TrackBar4_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar4.Scroll
        'SC POS
        scpos.Text = TrackBar4.Value.ToString
        If scpos.Text = "0" Then
            Pic.Top = 0
        Else
            Pic.Top = scpos.Text
        End If
    End Sub

    ''' <summary>
    ''' Writing lg1pos.Text also runs lg1pos_TextChanged, which repeats the move with a parsed
    ''' value.
    ''' </summary>
    Private Sub TrackBar6_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar6.Scroll
        'LG1 POS
        lg1pos.Text = TrackBar6.Value.ToString
        If lg1pos.Text = "0" Then
            AxWindowsMediaPlayer2.Left = 0
        Else
            AxWindowsMediaPlayer2.Left = lg1pos.Text
        End If
    End Sub

    ''' <summary>
    ''' Writing lg2pos.Text also runs lg2pos_TextChanged, which sets TrackBar10 and the right logo
    ''' again.
    ''' </summary>
    Private Sub TrackBar10_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar10.Scroll
        'LG2 POS
        lg2pos.Text = TrackBar10.Value.ToString
        If lg2pos.Text = "0" Then
            AxWindowsMediaPlayer3.Left = 0
        Else
            AxWindowsMediaPlayer3.Left = lg2pos.Text
        End If
    End Sub

    ''' <summary>
    ''' Lets typed or loaded values drive the trackbar. Only empty text is skipped; text outside
    ''' TrackBar4's range makes the Value setter throw.
    ''' </summary>
    Private Sub scpos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scpos.TextChanged
        ' Change trackbar postion if the textbox value is changed
        If scpos.Text = "" Then Return
        TrackBar4.Value = scpos.Text

        Pic.Top = scpos.Text
    End Sub

    Private Sub Button15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The guarded version of the sync: text that isn't an integer, or lies outside the trackbar's
    ''' range, is ignored, so "abc" changes nothing and "-5" is dropped when Minimum is 0.
    ''' </summary>
    Private Sub lg1pos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lg1pos.TextChanged
        ' Change trackbar postion if the textbox value is changed
        Dim v As Integer
        If Not Integer.TryParse(lg1pos.Text, v) OrElse v < TrackBar6.Minimum OrElse v > TrackBar6.Maximum Then Return
        TrackBar6.Value = v
        AxWindowsMediaPlayer2.Left = v
    End Sub

    ''' <summary>
    ''' No guard here. Empty or non-numeric text throws on conversion, and an out-of-range number
    ''' throws on TrackBar8.Value.
    ''' </summary>
    Private Sub cnpos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cnpos.TextChanged
        ' Change trackbar postion if the textbox value is changed
        TrackBar8.Value = cnpos.Text
        compname.Top = cnpos.Text
    End Sub

    ''' <summary>
    ''' Same unguarded pattern as cnpos_TextChanged, for the right logo's horizontal position.
    ''' </summary>
    Private Sub lg2pos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lg2pos.TextChanged
        TrackBar10.Value = lg2pos.Text
        AxWindowsMediaPlayer3.Left = lg2pos.Text
    End Sub

    ''' <summary>
    ''' Saves the form's current values as a new crawl4 row, then reloads the table and points inc
    ''' at the new last row.
    ''' </summary>
    Private Sub Button15_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' The Integer is compared with a string through implicit conversion; this is true only for
        ' an empty table.
        If MaxRows = "0" Then
            'this is a new table

            Dim builder As New OleDbCommandBuilder(da) 'establish command builder
            'we need a variable that stores the row infomation
            Dim row As DataRow
            ' NewRow takes the crawl4 table's schema, so ds must already hold that table from an
            ' earlier Fill.
            row = ds.Tables("crawl4").NewRow()

            ' Column names don't describe their contents: FirstName gets the banner path, Surname
            ' its position, Address1 the company-name path, and ex1 to ex11 the right logo, crawl
            ' size, speed and style values. This pairing is the layout of a stored record.
            row("FirstName") = txtbn.Text
            row("Surname") = bnpos.Text
            row("Address1") = txtcn.Text
            row("Address2") = cnpos.Text
            row("Address3") = txtsc.Text
            row("Postcode") = scpos.Text
            row("Phone") = txtlg1.Text
            row("Email") = lg1pos.Text
            row("ex1") = txtlg2.Text
            row("ex2") = lg2pos.Text
            row("ex3") = txtcsw.Text
            row("ex4") = txtcsh.Text
            row("ex5") = txtcsa.Text
            row("ex6") = speed.Text
            row("ex7") = bnpos1.Text
            row("ex8") = autopos.Text
            row("ex9") = bit.Text
            row("ex10") = txtmstyle.Text
            row("ex11") = txttrans.Text


            ' The row is marked Added, so Update sends only it, through the insert command the
            ' builder derives from da's select command.
            ds.Tables("crawl4").Rows.Add(row)
            da.Update(ds, "crawl4")
            MsgBox("New File added Succesfully")

            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;" 'tell the computer the kind of database we are connecting too.
            dbSource = "data Source= " & "D:\channelHD\Data\crawl4.mdb"
            con.ConnectionString = dbProvider & dbSource

            con.Close()
            '  enable all relevent buttons


            btnCommit2.Enabled = False
            btnAddNew2.Enabled = True
            btnUpdate2.Enabled = True
            btnDelete2.Enabled = True
            dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;" 'tell the computer the kind of database we are connecting too.
            dbSource = "data Source= " & "D:\channelHD\Data\crawl4.mdb"
            con.ConnectionString = dbProvider & dbSource
            con.Open()

            ds.Tables("crawl4").Clear()
            da.Fill(ds, "crawl4")
            ' Example: 3 rows before the insert gives MaxRows 4 and inc 3, and both labels show 4,
            ' the new record.
            MaxRows = ds.Tables("crawl4").Rows.Count
            inc = MaxRows - 1
            Label10.Text = MaxRows
            Label9.Text = MaxRows
            con.Close()


            ' After saving, adding and record navigation are re-enabled, while update, edit and
            ' delete stay off until a record is chosen again.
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
            ' Only reached when the table already has rows. If inc is -1, nothing is saved and the
            ' button states stay as they are.
            If inc <> "-1" Then
                'data exists in the database

                Dim builder As New OleDbCommandBuilder(da) 'establish command builder
                'we need a variable that stores the row infomation
                Dim row As DataRow
                row = ds.Tables("crawl4").NewRow()

                row("FirstName") = txtbn.Text
                row("Surname") = bnpos.Text
                row("Address1") = txtcn.Text
                row("Address2") = cnpos.Text
                row("Address3") = txtsc.Text
                row("Postcode") = scpos.Text
                row("Phone") = txtlg1.Text
                row("Email") = lg1pos.Text
                row("ex1") = txtlg2.Text
                row("ex2") = lg2pos.Text
                row("ex3") = txtcsw.Text
                row("ex4") = txtcsh.Text
                row("ex5") = txtcsa.Text
                row("ex6") = speed.Text
                row("ex7") = bnpos1.Text
                row("ex8") = autopos.Text
                row("ex9") = bit.Text
                row("ex10") = txtmstyle.Text
                row("ex11") = txttrans.Text


                ds.Tables("crawl4").Rows.Add(row)
                da.Update(ds, "crawl4")
                MsgBox("New File added Succesfully")

                dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;" 'tell the computer the kind of database we are connecting too.
                dbSource = "data Source= " & "D:\channelHD\Data\crawl4.mdb"
                con.ConnectionString = dbProvider & dbSource

                con.Close()
                '  enable all relevent buttons


                btnCommit2.Enabled = False
                btnAddNew2.Enabled = True
                btnUpdate2.Enabled = True
                btnDelete2.Enabled = True
                dbProvider = "Provider=Microsoft.ACE.OLEDB.12.0;" 'tell the computer the kind of database we are connecting too.
                dbSource = "data Source= " & "D:\channelHD\Data\crawl4.mdb"
                con.ConnectionString = dbProvider & dbSource
                con.Open()
                ds.Tables("crawl4").Clear()
                da.Fill(ds, "crawl4")
                'recalculate total no. of rows in DB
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
        End If


    End Sub


    ''' <summary>
    ''' Enters edit mode. It hides btnedit, shows btnUpdate and disables every navigation and
    ''' playback button, so a slide can't advance while its values are changed.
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
    ''' Moves to the last record first when needed, then fills the controls with defaults for a new
    ''' record, which Button15 later saves.
    ''' </summary>
    Private Sub btnAddNew1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew1.Click
        TabControl1.Visible = True
        If inc <> MaxRows - 1 Then
            inc = MaxRows - 1
            NavigateRecords()
        End If
        'update buttons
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

        ' Text "0" means "no file"; Timer5 hides a logo player whose path is "0".
        txtbn.Text = 0
        bnpos.Text = 0
        txtcn.Text = 0
        cnpos.Text = 0
        txtsc.Text = 0
        ' Each position assignment below fires its TextChanged handler, which also moves the
        ' matching trackbar and control.
        scpos.Text = 70
        txtlg1.Text = 0
        lg1pos.Text = 0
        txtlg2.Text = 0
        lg2pos.Text = 1122
        txtcsw.Text = 1280
        txtcsh.Text = 140
        txtcsa.Text = 0
        ' With these defaults, Pic moves 6 pixels every 10 ms. If Pic were 1280 wide, the run from
        ' 1280 to -1280 would take about 427 ticks.
        speed.Text = 6
        bnpos1.Text = 0
        bit.Text = 10
        txttrans.Text = 1
        ' Also fires txtmstyle_TextChanged, which unchecks CheckBox2.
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
    ''' Polls the banner player until it stops, then starts the next step once and disables itself.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' When the banner has stopped playing, move on
        If banner.playState = WMPLib.WMPPlayState.wmppsStopped Then

            banner.URL = ""

            ' Style 1 hides every layer and hands over to Timer10; any other style goes to Timer6,
            ' which advances the record.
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
    ''' Each tick moves Pic left and keeps both logos looping, until Pic has fully left the screen.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' timer for moving 

        l = bit.Text
        k = speed.Text

        ' Pic has gone when its left edge reaches -Width. Example: at width 800, the scroll stops
        ' once Left is -800 or less.
        If Pic.Left > -Pic.Width Then
            ' bit is re-read on every tick, so changes apply during playback; a value of 0 or less
            ' makes the Interval setter throw.
            Timer3.Interval = l
            Pic.Left = Pic.Left - k
            Timer12.Enabled = True

            ' A logo that finished playing is reloaded from its saved path and started again, so
            ' logos repeat for the whole scroll.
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
            ' Puts Pic back at the start position Timer5 also uses, and clears the logos before
            ' the next record loads.
            Pic.Left = 1280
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
    ''' Clears all media and advances one record. On the last record it does nothing but stays
    ''' enabled, clearing media on each tick.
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
        End If
    End Sub

    ''' <summary>
    ''' Replaces the selected ListBox1 item with the current record number (Label9), which Timer8
    ''' reads back to resume from there.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        '  populate list box with Duration of slide
        ListBox1.Items.Remove(ListBox1.SelectedItem)
        datapos1.Text = Label9.Text
        ' An empty position falls back to record "1".
        If datapos1.Text = "" Then
            ListBox1.Items.Add("1")
            ListBox1.SelectedIndex = "0"
        Else
            ListBox1.Items.Add(datapos1.Text)
            ListBox1.SelectedIndex = "0"
        End If

        Label6.Text = "0"
        Label15.Text = "0"
        ' The slide starts only once Pic is visible; until then Timer5 stays enabled and retries
        ' on each tick.
        If Pic.Visible = True Then
            Pic.Left = 1280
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
    ''' Advances to the next record and restarts the slide through Timer5. After the last record it
    ''' hands over to Timer7 to wrap.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        If inc <> MaxRows - 1 Then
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

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        ' With an empty table this advances only when inc isn't -1.
        If MaxRows = "0" Then
            If inc <> MaxRows - 1 Then
                inc = inc + 1
                NavigateRecords()
                Label9.Text = inc + 1
                Timer7.Enabled = False
                Timer5.Enabled = True
            End If
        Else
            ' This wraps to the first record. With a single record inc is already 0, and that
            ' record is reloaded and played again.
            If inc <> 0 Or MaxRows = 1 Then
                inc = "0"
                NavigateRecords()
                ' Reloading the same single record may leave txtbn.Text unchanged, and a TextBox
                ' raises TextChanged only on a real change, so its handler is called directly.
                If MaxRows = 1 Then txtbn_TextChanged_1(txtbn, EventArgs.Empty)
                Label9.Text = inc + 1
                Timer7.Enabled = False
                Timer5.Enabled = True
            End If
        End If
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' This stops timers 2 to 7 and the slide timers 10 and 11. Timer8 and Timer12 are left as
        ' they are.
        Timer2.Enabled = False
        Timer3.Enabled = False
        Timer4.Enabled = False
        Timer5.Enabled = False
        Timer6.Enabled = False
        Timer7.Enabled = False
        Timer10.Enabled = False
        Timer11.Enabled = False
        ' Brings the form back to the screen's left edge if it was moved off to the left.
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
    ''' Resumes playback: Timer8 loads the record named in ListBox1 on its next tick.
    ''' </summary>
    Private Sub Button20_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click

        Timer8.Enabled = True
        crawl1.Enabled = True


    End Sub


    ''' <summary>
    ''' Shows frmmain2 before this form closes.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        frmmain2.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stores the check state as its enum number (0, 1 or 2), so it can be saved to ex8 with the
    ''' other settings.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        autopos.Text = CheckBox1.CheckState
    End Sub

    Private Sub autopos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autopos.TextChanged
        ' Setting CheckState to the value it already has raises no CheckedChanged, so the two-way
        ' sync stops. Indeterminate (2) ends as Unchecked, and autopos becomes "0".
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
    ''' ChangeUICues fires on focus and keyboard-cue changes, not on text changes, so datapos is
    ''' refreshed only then.
    ''' </summary>
    Private Sub Label9_ChangeUICues(ByVal sender As System.Object, ByVal e As System.Windows.Forms.UICuesEventArgs) Handles Label9.ChangeUICues
        datapos.Text = Label9.Text
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click

    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click

    End Sub

    ''' <summary>
    ''' Resumes from the record number stored by Timer5 and locks the editing buttons while it
    ''' plays. It disables itself, so it runs once per start.
    ''' </summary>
    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick

        ' ListBox1.Text is the selected item, converted implicitly; "3" gives inc 2 and Label9
        ' "3". Non-numeric text throws.
        Me.inc = ListBox1.Text - 1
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

    Private Sub txtmstyle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmstyle.TextChanged
        ' Maps the stored style to CheckBox2 ("1" checked, anything else unchecked). Empty text
        ' throws on the numeric comparison.
        If txtmstyle.Text = 1 Then
            CheckBox2.CheckState = CheckState.Checked
        Else
            CheckBox2.CheckState = CheckState.Unchecked
        End If


    End Sub

    ''' <summary>
    ''' Writes the state back as "0" or "1"; Timer2 and Timer3 read this value to choose Timer10 or
    ''' Timer6.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        txtmstyle.Text = CheckBox2.CheckState
    End Sub

End Class
