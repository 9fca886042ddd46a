''' <summary>
''' Main menu form that keeps a live clock and date on screen, swaps paired hover images for each
''' button, and counts down to opening AutoStartScrren. Timer1 writes the time, date, month and year
''' into labels, and Timer2 later reads the month and year back from those labels, so Timer1 must
''' have ticked before Timer2 does. Timer2 runs once: it starts the Timer3 countdown and, past a
''' cut-off, also enables Timer4, which stops Timer3, shows a message and ends the program. Each
''' navigation button stops Timer3 before showing another form and hiding this one.
''' </summary>
Public Class mainscreen
    Dim file_name As String
    Dim copy_path As String
    Private Declare Function SystemParametersInfo Lib "user32" Alias "SystemParametersInfoA" _
           (ByVal uAction As Integer, ByVal uParam As Integer, _
            ByVal lpvParam As String, ByVal fuWinIni As Integer) As Integer
    Dim izquierda As Integer
    Dim alto As Integer
    Dim no As Boolean = False
    Private Sub btnsettings1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsettings1.Click

    End Sub

    ''' <summary>
    ''' Each button is a pair stacked in one place: entering the "1" image hides it and shows the
    ''' "2" image, so clicks land on the "2" button and its MouseLeave swaps them back.
    ''' </summary>
    Private Sub btnsettings1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnsettings1.MouseEnter
        btnsettings1.Visible = False
        btnsettings2.Visible = True


    End Sub

    Private Sub btnsettings2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsettings2.Click
        Timer3.Enabled = False
        frmmain2.Show()
        Me.Hide()

    End Sub
    ''' <summary>
    ''' Countdown value shared by Load and Timer3. From 30 it ticks down to 0, and the next tick
    ''' resets it to 30 and shows AutoStartScrren, so there are 31 ticks between showings.
    ''' </summary>
    Dim i As Integer
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        If i = 0 Then
            i = 30

            ' Label8 is not updated on this tick, so it keeps showing 0 until the next decrement
            ' writes 29.
            AutoStartScrren.Show()
        Else
            i = i - 1
            Label8.Text = i

        End If


    End Sub

    Private Sub mainscreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Seeds the countdown so the first Timer3 tick shows 29.
        i = 30
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label11.Text = TimeOfDay

        Dim todays_date As String
        Dim todays_month As String
        Dim todays_year As String
        Dim todays_time As String
        Dim dayname As Date
        dayname = Date.Today
        todays_time = Now.ToString("hh:mm:ss")
        ' In a .NET custom format, "/" is the current culture's date separator, so the shown
        ' separator can vary by system settings.
        todays_date = Now.ToString("dd/MM/yyyy")
        ' Two-digit month and four-digit year, kept as label text for Timer2's checks.
        todays_month = Now.ToString("MM")
        todays_year = Now.ToString("yyyy")


        Label10.Text = todays_date
        Label4.Text = todays_month
        Label6.Text = todays_year

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        file_name = "D:\channelHD\Wallpaper\wall.bmp"
        copy_path = "c:\wall.bmp"
        ' Label text is converted to a number for this comparison and must parse, or the
        ' conversion throws. Month "12" gives 12 > 11 and enables Timer4, and year "2014" does the
        ' same through the next check.
        If Label4.Text > 11 Then
            Timer4.Enabled = True
        End If
        If Label6.Text > 2013 Then
            Timer4.Enabled = True

        End If
        ' Timer3 starts even when Timer4 was enabled; Timer4 turns it off again when it fires.
        Timer3.Enabled = True
        ' Disabling itself makes the date check and countdown start happen once.
        Timer2.Enabled = False
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Timer3.Enabled = False
        Timer4.Enabled = False
        ' MsgBox blocks until it is dismissed, then End stops the whole process at once, without
        ' the usual form closing events.
        MsgBox("This Software is Not Active" & _
        "                                                                                  Please Conatct- Support Desk, 0000 01000000000 (BD), 0000 3000000000 (IT)")
        End
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        ' Opens the link in the default browser through the shell.
        Process.Start("http://www.vendor.example")

    End Sub

    Private Sub Label5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.MouseEnter
        Label5.ForeColor = Color.Yellow

    End Sub

    Private Sub Label5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.MouseLeave
        Label5.ForeColor = Color.Cornsilk
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub


    Private Sub btnsettings2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnsettings2.MouseLeave
        btnsettings1.Visible = True
        btnsettings2.Visible = False

    End Sub

    Private Sub btnplay1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnplay1.Click

    End Sub

    Private Sub btnplay1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnplay1.MouseEnter
        btnplay1.Visible = False
        btnplay2.Visible = True

    End Sub

    Private Sub btnplay2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnplay2.Click
        Timer3.Enabled = False
        PlayControl.Show()
        Me.Hide()



    End Sub

    Private Sub btnplay2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnplay2.MouseLeave
        btnplay1.Visible = True
        btnplay2.Visible = False
    End Sub

    Private Sub btnhelp1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnhelp1.Click


    End Sub

    Private Sub btnhelp1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnhelp1.MouseEnter
        btnhelp1.Visible = False
        btnhelp2.Visible = True
    End Sub

    Private Sub btnhelp2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnhelp2.Click
        Timer3.Enabled = False
        About.Show()
        Me.Hide()

    End Sub

    Private Sub btnhelp2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnhelp2.MouseLeave
        btnhelp1.Visible = True
        btnhelp2.Visible = False
    End Sub

    ''' <summary>
    ''' Ends the process immediately from the hover image of the exit button.
    ''' </summary>
    Private Sub btnexit2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit2.Click
        End

    End Sub

    Private Sub btnexit1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit1.Click

    End Sub

    Private Sub btnexit1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnexit1.MouseEnter
        btnexit1.Visible = False
        btnexit2.Visible = True

    End Sub

    Private Sub btnexit2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnexit2.MouseLeave
        btnexit1.Visible = True
        btnexit2.Visible = False
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


End Class
