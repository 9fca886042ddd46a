Partial Public Class Filmscreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ListBox4 holds the recorded position of the last-played film. Filmscreen_Load fills it from
    ''' Lfileno.txt, the film-list selection handlers replace it, and Button1_Click_1 writes it
    ''' back.
    ''' </summary>
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' ListBox3 holds the list number of the last-played film. The selection handlers set it to
    ''' "1", "2" or "3", and it is loaded from and saved to Llname.txt.
    ''' </summary>
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' ListBox6 holds the saved playback position from Ltpos.txt. Before each save its contents are
    ''' replaced with Label21's text.
    ''' </summary>
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' ListBox5 is loaded from Lfname.txt and saved back to it. Nothing else in these methods
    ''' changes it.
    ''' </summary>
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox8 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox10 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' ListBox1, ListBox8 and ListBox10 are the three film lists. A selection in one of them
    ''' becomes list number 1, 2 or 3 in ListBox3, and the chosen index goes into ListBox4.
    ''' </summary>
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Label21 supplies the value that Button1_Click_1 saves to Ltpos.txt.
    ''' </summary>
    Friend WithEvents Label21 As System.Windows.Forms.Label
    ''' <summary>
    ''' Timer3 is switched on by Button2_Click.
    ''' </summary>
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    ''' <summary>
    ''' ListBox19 to ListBox22 hold the advert times from time1.txt to time4.txt. Label27 to Label30
    ''' show the first line of each, in the same order.
    ''' </summary>
    Friend WithEvents ListBox21 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox20 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox19 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Label10, Label26 and Label55 are refreshed on every Timer1 tick. They show the day of the
    ''' month, the minute and the time of day.
    ''' </summary>
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ListBox22 As System.Windows.Forms.ListBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' ListBox32 to ListBox38 receive FilmPlaytime1.txt to FilmPlaytime7.txt in that order, each
    ''' with its first line selected.
    ''' </summary>
    Friend WithEvents ListBox32 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox33 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox34 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox35 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox36 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox37 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox38 As System.Windows.Forms.ListBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    ''' <summary>
    ''' ListBox39 to ListBox43 hold the five Azan files in load order: TFojor, TJohor, Tasor,
    ''' Tmagrib and Tesa.
    ''' </summary>
    Friend WithEvents ListBox41 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox42 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox40 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox39 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox43 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' ListBox47 holds the lines of VscreenPos.txt, with the first line selected after load.
    ''' </summary>
    Friend WithEvents ListBox47 As System.Windows.Forms.ListBox
    Friend WithEvents Timer19 As System.Windows.Forms.Timer
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Timer20 As System.Windows.Forms.Timer
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Timer21 As System.Windows.Forms.Timer
    Friend WithEvents AxWindowsMediaPlayer3 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Timer9 As System.Windows.Forms.Timer
    Friend WithEvents Timer10 As System.Windows.Forms.Timer
    Friend WithEvents Timer11 As System.Windows.Forms.Timer
    Friend WithEvents ListBox23 As System.Windows.Forms.ListBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox31 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox30 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox29 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox28 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox27 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox26 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox25 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox24 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Timer14 As System.Windows.Forms.Timer
    Friend WithEvents Timer15 As System.Windows.Forms.Timer
    Friend WithEvents Timer16 As System.Windows.Forms.Timer
    Friend WithEvents Timer17 As System.Windows.Forms.Timer
    Friend WithEvents Timer18 As System.Windows.Forms.Timer
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' Container whose members Dispose releases together. It stays Nothing if no component was
    ''' placed in it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a WithEvents field is what attaches the Handles methods below to its events. So no
    ''' handler here fires before InitializeComponent has set the fields, and nothing may touch the
    ''' controls before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ' Disposing the components stops this screen's timers when it closes (Timer1 and Timer19 run
    ' from the start and would otherwise go on ticking, Timer19 saving a closed screen's position).
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base Form is still disposed if disposing the container
        ' throws.
        Try
            ' disposing is False when the call comes from finalization, and managed components are
            ' released only on an explicit Dispose.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub


    ''' <summary>
    ''' Loads every list from its text file and selects the first entry. These files must exist and
    ''' must not be empty, except the three that have a "1" fallback. On a missing file the reader
    ''' throws, and on an empty list setting SelectedIndex to "0" throws. Either way the rest of the
    ''' load is skipped.
    ''' </summary>
    Private Sub Filmscreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Peek returns -1 once no characters remain, so the loop reads to the end. Every line,
        ' blank ones included, becomes one list item in file order. The path is absolute and
        ' fixed.
        Dim SR As New System.IO.StreamReader("D:\channelHD\ViedeoscreenPosition\VscreenPos.txt")
        While SR.Peek > (-1)
            ListBox47.Items.Add(SR.ReadLine)
        End While
        SR.Close()

        ' The string "0" is converted to the Integer index 0.
        ListBox47.SelectedIndex = "0"

        '*****************************************************************************************************************



        Dim SR1 As New System.IO.StreamReader("D:\channelHD\FilmPlaytime\FilmPlaytime1.txt")
        While SR1.Peek > (-1)
            ListBox32.Items.Add(SR1.ReadLine)
        End While
        SR1.Close()
        ListBox32.SelectedIndex = "0"

        Dim SR2 As New System.IO.StreamReader("D:\channelHD\FilmPlaytime\FilmPlaytime2.txt")
        While SR2.Peek > (-1)
            ListBox33.Items.Add(SR2.ReadLine)
        End While
        SR2.Close()
        ListBox33.SelectedIndex = "0"

        Dim SR3 As New System.IO.StreamReader("D:\channelHD\FilmPlaytime\FilmPlaytime3.txt")
        While SR3.Peek > (-1)
            ListBox34.Items.Add(SR3.ReadLine)
        End While
        SR3.Close()
        ListBox34.SelectedIndex = "0"

        Dim SR4 As New System.IO.StreamReader("D:\channelHD\FilmPlaytime\FilmPlaytime4.txt")
        While SR4.Peek > (-1)
            ListBox35.Items.Add(SR4.ReadLine)
        End While
        SR4.Close()
        ListBox35.SelectedIndex = "0"

        Dim SR5 As New System.IO.StreamReader("D:\channelHD\FilmPlaytime\FilmPlaytime5.txt")
        While SR5.Peek > (-1)
            ListBox36.Items.Add(SR5.ReadLine)
        End While
        SR5.Close()
        ListBox36.SelectedIndex = "0"

        Dim SR6 As New System.IO.StreamReader("D:\channelHD\FilmPlaytime\FilmPlaytime6.txt")
        While SR6.Peek > (-1)
            ListBox37.Items.Add(SR6.ReadLine)
        End While
        SR6.Close()
        ListBox37.SelectedIndex = "0"

        Dim SR7 As New System.IO.StreamReader("D:\channelHD\FilmPlaytime\FilmPlaytime7.txt")
        While SR7.Peek > (-1)
            ListBox38.Items.Add(SR7.ReadLine)
        End While
        SR7.Close()
        ListBox38.SelectedIndex = "0"

        '*****************Azan Selection*******************************************

        Dim SRA As New System.IO.StreamReader("D:\channelHD\Azan\TFojor.txt")
        While SRA.Peek > (-1)
            ListBox39.Items.Add(SRA.ReadLine)
        End While
        SRA.Close()
        ListBox39.SelectedIndex = "0"

        Dim SRB As New System.IO.StreamReader("D:\channelHD\Azan\TJohor.txt")
        While SRB.Peek > (-1)
            ListBox40.Items.Add(SRB.ReadLine)
        End While
        SRB.Close()
        ListBox40.SelectedIndex = "0"

        Dim SRC As New System.IO.StreamReader("D:\channelHD\Azan\Tasor.txt")
        While SRC.Peek > (-1)
            ListBox41.Items.Add(SRC.ReadLine)
        End While
        SRC.Close()
        ListBox41.SelectedIndex = "0"

        Dim SRD As New System.IO.StreamReader("D:\channelHD\Azan\Tmagrib.txt")
        While SRD.Peek > (-1)
            ListBox42.Items.Add(SRD.ReadLine)
        End While
        SRD.Close()
        ListBox42.SelectedIndex = "0"

        Dim SRE As New System.IO.StreamReader("D:\channelHD\Azan\Tesa.txt")
        While SRE.Peek > (-1)
            ListBox43.Items.Add(SRE.ReadLine)
        End While
        SRE.Close()
        ListBox43.SelectedIndex = "0"

        '*************************************************************************************************

        'last playing
        Dim SR11 As New System.IO.StreamReader("D:\channelHD\film prev position\Llname.txt")
        While SR11.Peek > (-1)
            ListBox3.Items.Add(SR11.ReadLine)
        End While
        ' Closing the reader here frees Llname.txt for the StreamWriter in Button1_Click_1, which
        ' reopens the same path for writing.
        SR11.Close()


        ' With an empty file, "1" becomes the only item, so selecting index 0 cannot fail.
        ' Lfileno.txt and Lfname.txt below follow the same rule.
        If ListBox3.Items.Count = 0 Then
            ListBox3.Items.Add("1")
            ListBox3.SelectedIndex = "0"

        Else
            ListBox3.SelectedIndex = "0"
        End If

        '******************************************************************************************************

        Dim SR12 As New System.IO.StreamReader("D:\channelHD\film prev position\Lfileno.txt")
        While SR12.Peek > (-1)
            ListBox4.Items.Add(SR12.ReadLine)
        End While
        SR12.Close()

        If ListBox4.Items.Count = 0 Then
            ListBox4.Items.Add("1")
            ListBox4.SelectedIndex = "0"

        Else
            ListBox4.SelectedIndex = "0"
        End If

        '*****************************************************************************************************************
        Dim SR13 As New System.IO.StreamReader("D:\channelHD\film prev position\Lfname.txt")
        While SR13.Peek > (-1)
            ListBox5.Items.Add(SR13.ReadLine)
        End While
        SR13.Close()

        If ListBox5.Items.Count = 0 Then
            ListBox5.Items.Add("1")
            ListBox5.SelectedIndex = "0"

        Else
            ListBox5.SelectedIndex = "0"
        End If


        Dim SR14 As New System.IO.StreamReader("D:\channelHD\film prev position\Ltpos.txt")
        While SR14.Peek > (-1)
            ListBox6.Items.Add(SR14.ReadLine)
        End While
        SR14.Close()
        ' Ltpos.txt has no fallback, so an empty file makes this line throw.
        ListBox6.SelectedIndex = "0"


        ''********************SCREEN AD*********************************************************


        Dim SR15 As New System.IO.StreamReader("D:\channelHD\Videoad\time1.txt")
        While SR15.Peek > (-1)
            ListBox19.Items.Add(SR15.ReadLine)
        End While
        SR15.Close()
        ListBox19.SelectedIndex = "0"
        ' Each advert label shows only the first line of its time file.
        Label27.Text = ListBox19.Text

        Dim SR16 As New System.IO.StreamReader("D:\channelHD\Videoad\time2.txt")
        While SR16.Peek > (-1)
            ListBox20.Items.Add(SR16.ReadLine)
        End While
        SR16.Close()
        ListBox20.SelectedIndex = "0"
        ' Only the selected first line reaches Label28. Any further lines of time2.txt stay in
        ' ListBox20 alone.
        Label28.Text = ListBox20.Text


        '*****************************************************************************************************************
        Dim SR17 As New System.IO.StreamReader("D:\channelHD\Videoad\time3.txt")
        While SR17.Peek > (-1)
            ListBox21.Items.Add(SR17.ReadLine)
        End While
        SR17.Close()
        ListBox21.SelectedIndex = "0"
        Label29.Text = ListBox21.Text


        Dim SR18 As New System.IO.StreamReader("D:\channelHD\Videoad\time4.txt")
        While SR18.Peek > (-1)
            ListBox22.Items.Add(SR18.ReadLine)
        End While
        SR18.Close()
        ListBox22.SelectedIndex = "0"
        Label30.Text = ListBox22.Text

        '**************************************************************************************************************
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Setting Enabled to True on a Windows Forms timer that is already running has no further
        ' effect. Repeated clicks therefore do not restart its ticks or add more.
        Timer3.Enabled = True
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Dim currDate As Date = Date.Today
        ' The format "dd" gives the two-digit day of the month and "mm" the two-digit minute. For
        ' example, the 7th at 14:05 gives "07" and "05".
        Dim hour1 As String = Now.ToString("dd")
        Label10.Text = hour1
        Dim minute1 As String = Now.ToString("mm")
        Label26.Text = minute1

        ' TimeOfDay returns a Date whose date part is 1 January of year 1. Visual Basic converts
        ' such a Date to a string showing only the time, in the current culture's format, so
        ' 14:05:09 may appear as "2:05:09 PM".
        Label55.Text = TimeOfDay

    End Sub

    ''' <summary>
    ''' Button1_Click has no Handles clause, so no event calls it. Clicks on Button1 go to
    ''' Button1_Click_1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Saves the current playback state to the four files that Filmscreen_Load reads back from
    ''' "film prev position". Each file gets every item of its list, one per line, in list order.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Ltpos.txt always ends up holding a single line, the text shown in Label21 at the moment
        ' of saving.
        ListBox6.Items.Clear()
        ListBox6.Items.Add(Label21.Text)
        ' Selecting index 0 makes orgIndex6 below equal to 0, so ListBox6 ends the save showing
        ' the Label21 value.
        ListBox6.SelectedIndex = "0"
        ' Starting at -1 makes the first pass select index 0.
        Dim I As Integer = -1
        ' Creating the writer truncates Llname.txt straight away, before any line is written.
        Dim SW11 As New System.IO.StreamWriter("D:\channelHD\film prev position\Llname.txt")
        ' The current selection is kept because the walk through the list moves SelectedIndex, and
        ' the Catch puts it back afterwards.
        Dim orgIndex3 As Integer = ListBox3.SelectedIndex

        Try
            While I <> ListBox3.Items.Count
                ListBox3.SelectedIndex = I + 1
                ' WriteLine(Object) writes the item's ToString, so an Integer item such as 2 goes
                ' out as the line "2".
                SW11.WriteLine(ListBox3.SelectedItem)
                I = I + 1
            End While
        Catch ex As Exception

            ' The writer is closed only here, so this is the step that flushes the lines to disk.
            ' If the loop is ever given a proper exit, the Close must move with it or the file
            ' stays empty.
            SW11.Close()
            ' Restoring the index leaves the list showing the entry it showed before the save.
            ' Filmscreen_Load and the selection handlers leave ListBox3 at index 0.
            ListBox3.SelectedIndex = orgIndex3

        End Try

        '''''''*****************************************************************************************************
        Dim J As Integer = -1
        ' Same save pattern as Llname.txt, so the Catch is again what closes and flushes
        ' Lfileno.txt.
        Dim SW12 As New System.IO.StreamWriter("D:\channelHD\film prev position\Lfileno.txt")

        ' After the ListBox1 handler, ListBox4 has an item but no selection. In that case
        ' orgIndex4 is -1, and the save ends with nothing selected again.
        Dim orgIndex4 As Integer = ListBox4.SelectedIndex
        Try
            While J <> ListBox4.Items.Count
                ListBox4.SelectedIndex = J + 1
                ' Items added from SelectedIndex are Integers. A film picked at the fourth
                ' position of ListBox8 is stored as 3 and saved as the line "3".
                SW12.WriteLine(ListBox4.SelectedItem)
                J = J + 1
            End While
        Catch ex As Exception

            SW12.Close()
            ListBox4.SelectedIndex = orgIndex4

        End Try
        '''''''*****************************************************************************************************
        Dim K As Integer = -1
        ' Same save pattern, for Lfname.txt.
        Dim SW13 As New System.IO.StreamWriter("D:\channelHD\film prev position\Lfname.txt")
        Dim orgIndex5 As Integer = ListBox5.SelectedIndex
        Try
            While K <> ListBox5.Items.Count
                ListBox5.SelectedIndex = K + 1
                SW13.WriteLine(ListBox5.SelectedItem)
                K = K + 1
            End While
        Catch ex As Exception

            ' ListBox5 is written back exactly as loaded. If Lfname.txt was empty, the load's "1"
            ' fallback is what this save writes.
            SW13.Close()
            ListBox5.SelectedIndex = orgIndex5

        End Try

        '''''''''*****************************************************************************************************

        Dim I4 As Integer = -1
        ' Same save pattern. ListBox6 was refilled above, so Ltpos.txt receives only the Label21
        ' value.
        Dim SW14 As New System.IO.StreamWriter("D:\channelHD\film prev position\Ltpos.txt")
        Dim orgIndex6 As Integer = ListBox6.SelectedIndex
        Try
            While I4 <> ListBox6.Items.Count
                ListBox6.SelectedIndex = I4 + 1
                SW14.WriteLine(ListBox6.SelectedItem)
                I4 = I4 + 1
            End While
        Catch ex As Exception
            ' After this Close, Ltpos.txt holds one line. The next Filmscreen_Load reads it into
            ' ListBox6 and selects it.
            SW14.Close()
            ListBox6.SelectedIndex = orgIndex6

        End Try


    End Sub

    ''' <summary>
    ''' GroupBox2_Enter, GroupBox1_Enter and ListBox2_SelectedIndexChanged have no Handles clause,
    ''' so no event runs them.
    ''' </summary>
    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' ListBox3_SelectedIndexChanged has no Handles clause. The many SelectedIndex changes on
    ''' ListBox3 during load, save and selection therefore run nothing here.
    ''' </summary>
    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Choosing a film in ListBox1 records list number 1 in ListBox3 and the chosen position in
    ''' ListBox4. The next save writes them to Llname.txt and Lfileno.txt.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This method has no Handles clause, so a selection in ListBox1 alone does not run it.
        ' Clearing first means ListBox3 holds just one list number, and Llname.txt is saved as a
        ' single line.
        ListBox3.Items.Clear()
        ListBox3.Items.Add("1")
        ListBox3.SelectedIndex = "0"
        ListBox4.Items.Clear()
        ' SelectedIndex is zero-based and is -1 when the selection is cleared. In that case -1 is
        ' recorded and later saved.
        ListBox4.Items.Add(ListBox1.SelectedIndex)

    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Same as for ListBox1, but records list number 2 with the position chosen in ListBox8.
    ''' </summary>
    Private Sub ListBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox8.SelectedIndexChanged
        ListBox3.Items.Clear()
        ListBox3.Items.Add("2")
        ListBox3.SelectedIndex = "0"
        ListBox4.Items.Clear()
        ' SelectedIndexChanged also fires when ListBox8's selection is cleared, and then -1 is
        ' what lands in ListBox4.
        ListBox4.Items.Add(ListBox8.SelectedIndex)
        ListBox4.SelectedIndex = "0"
    End Sub

    ''' <summary>
    ''' Same as for ListBox1, but records list number 3 with the position chosen in ListBox10.
    ''' </summary>
    Private Sub ListBox10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox10.SelectedIndexChanged
        ListBox3.Items.Clear()
        ListBox3.Items.Add("3")
        ListBox3.SelectedIndex = "0"
        ListBox4.Items.Clear()
        ListBox4.Items.Add(ListBox10.SelectedIndex)
        ' Selecting the new ListBox4 item here, as the ListBox8 handler also does, gives orgIndex4
        ' the value 0. A later save therefore ends with this item selected.
        ListBox4.SelectedIndex = "0"
    End Sub
End Class
