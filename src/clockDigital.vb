' Loads the clock settings and an ad playlist from text files into list boxes, then alternates a
' label between the time of day and the date, using the shared counter i to switch. ListBox1 and
' ListBox2 hold the clock position and copy their selection into Label1 and Label2, which Timer2
' later applies to the form. Timer4 moves AxWindowsMediaPlayer1 through the ListBox3 playlist, and
' Timer5 sets CheckBox2 once from ListBox6.
Imports System.IO


Public Class clockDigital
    ''' <summary>
    ''' Tick counter shared by Timer1 and Timer3; only one of those timers is enabled at a time, so
    ''' neither counts for the other.
    ''' </summary>
    Dim i As Integer
    Private Sub clock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        i = 0
        ' The form starts at a Top of 1024 until Timer2 moves it to the position read from the
        ' files.
        Me.Top = 1024
        Dim TPos As New StreamReader("D:\channelHD\timer Ad\timer Ad.txt")
        While TPos.Peek > -1
            ListBox3.Items.Add(TPos.ReadLine)
        End While
        TPos.Close()
        ' Each file needs at least one line, because index 0 is selected right after loading; the
        ' string "0" is converted to Integer.
        ListBox3.SelectedIndex = "0"
        Dim sound As New StreamReader("D:\channelHD\timer Ad\sound.txt")
        While sound.Peek > -1
            ListBox6.Items.Add(sound.ReadLine)
        End While
        sound.Close()
        ListBox6.SelectedIndex = "0"

        'getting values of clock position
        Dim LPos As New StreamReader("D:\channelHD\clock position\LPos.txt")
        While LPos.Peek > -1
            ListBox1.Items.Add(LPos.ReadLine)
        End While
        LPos.Close()
        ' Setting the index raises SelectedIndexChanged, which copies the first line into Label1
        ' (and Label2 below) for Timer2 to read.
        ListBox1.SelectedIndex = "0"
        Dim TaPos As New StreamReader("D:\channelHD\clock position\TPos.txt")
        While TaPos.Peek > -1
            ListBox2.Items.Add(TaPos.ReadLine)
        End While
        TaPos.Close()
        ListBox2.SelectedIndex = "0"

        Dim HPos As New StreamReader("D:\channelHD\timer Ad\Logowidth.txt")
        While HPos.Peek > -1
            ListBox4.Items.Add(HPos.ReadLine)
        End While
        HPos.Close()
        ListBox4.SelectedIndex = "0"

        Dim VPos As New StreamReader("D:\channelHD\timer Ad\Logoheight.txt")
        While VPos.Peek > -1
            ListBox5.Items.Add(VPos.ReadLine)
        End While
        VPos.Close()
        ListBox5.SelectedIndex = "0"
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim Tes As String = Now.ToString("hh.mm.ss")
        Me.Width = 200
        Label3.Width = 200
        Label3.Text = TimeOfDay
        ' The counter is checked before it is incremented, so starting from 0 the time shows for
        ' 31 ticks (i = 0 to 30) before the display switches to the date.
        If i = 30 Then
            i = 0
            Timer3.Enabled = True
            Timer1.Enabled = False
        Else
            i += 1
        End If
    End Sub
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Label1.Text = ListBox1.Text
    End Sub
    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        Label2.Text = ListBox2.Text
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Label text is converted implicitly to Integer, so the position files must hold whole
        ' numbers.
        Me.Left = Label1.Text
        Me.Top = Label2.Text
        Timer2.Enabled = False
    End Sub
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Dim date1 As Date = System.DateTime.Today
        Dim Touame1 As String = Now.ToString("dd:MM:yyyy")
        Me.Width = 242
        Label3.Width = 242
        Label3.Text = Touame1
        ' Same 31-tick count as Timer1, after which control passes back to the time display.
        If i = 30 Then
            i = 0
            Timer1.Enabled = True
            Timer3.Enabled = False
        Else
            i += 1
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Me.Width = 242
        Try
            Dim sel As Integer = ListBox1.SelectedIndex
            ' playState 1 is the player's stopped state; then the next ad is chosen as the
            ' ListBox3 entry one past ListBox1's selected index.
            If AxWindowsMediaPlayer1.playState = 1 Then
                ListBox3.SelectedIndex = sel + 1
                AxWindowsMediaPlayer1.URL = ListBox3.SelectedItem
                Timer4.Start()
            Else
                Timer1.Enabled = True
            End If
        Catch ex As Exception
            If CheckBox1.Checked = True Then
                ListBox3.SelectedIndex = "0"
                AxWindowsMediaPlayer1.URL = ListBox3.SelectedItem
            Else
                AxWindowsMediaPlayer1.URL = ""
                ListBox3.SelectedIndex = "0"
            End If
        End Try
    End Sub
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
    End Sub
    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
    End Sub
    Private Sub ListBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox5.SelectedIndexChanged
    End Sub
    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged
    End Sub
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
    End Sub
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
    End Sub
    Private Sub ListBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox6.SelectedIndexChanged

    End Sub
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        ' The text is converted to a CheckState value, so sound.txt's first line must be a number
        ' the enum accepts; the timer then disables itself so this runs once.
        CheckBox2.CheckState = ListBox6.Text
        Timer5.Enabled = False
    End Sub
End Class
