''' <summary>
''' Lets the user pick a day of the month and hands it to the songSettings form. A timer keeps
''' Label1 showing the current time. Picking a date on MonthCalendar1 copies its day number into
''' Label4, then into songSettings.Label9, shows songSettings and hides this form. Button1 instead
''' shows frmmain2 and closes this form. Label7 is moved onto the Pic picture box when the form
''' loads and acts as a link whose color changes on hover.
''' </summary>
Public Class Songsettingsdate
    Dim izquierda As Integer
    Dim alto As Integer
    Dim no As Boolean = False
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pic.MouseDown
    End Sub

    Private Sub Pic_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pic.MouseLeave
    End Sub

    Private Sub Pic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pic.MouseMove
    End Sub

    Private Sub pic1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' TimeOfDay is a Date whose date part is the default 1/1/0001, so Visual Basic's implicit
        ' Date-to-String conversion shows only the time, formatted by the current culture. The
        ' label is refreshed at whatever Interval Timer1 has.
        Label1.Text = TimeOfDay

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    ''' <summary>
    ''' Fires when the user picks a date with the mouse, not when the month is changed.
    ''' SelectionStart.Day is always 1 to 31, so exactly one branch below runs. Only the day of the
    ''' month is passed on; the month and year are dropped.
    ''' </summary>
    Private Sub MonthCalendar1_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        ' Day is an Integer stored in the label as text, so each test below reads it back through
        ' an implicit string-to-number conversion. Label4 is the only place the chosen day is held
        ' between steps.
        Label4.Text = MonthCalendar1.SelectionStart.Day

        ' Example: picking the 14th sets Label4 to "14". Each test converts that text again, only
        ' the test against 14 matches, and songSettings.Label9 ends up "14".
        If Label4.Text = 1 Then
            ' Show comes before Label9 is assigned, so when songSettings is shown for the first
            ' time its Load event runs while Label9 still holds its earlier text. Me.Hide then
            ' keeps this default instance alive, with its current state, rather than disposing it.
            songSettings.Show()
            songSettings.Label9.Text = 1
            Me.Hide()

        End If
        If Label4.Text = 2 Then
            songSettings.Show()
            songSettings.Label9.Text = 2
            Me.Hide()

        End If
        If Label4.Text = 3 Then
            songSettings.Show()
            songSettings.Label9.Text = 3
            Me.Hide()

        End If
        If Label4.Text = 4 Then
            songSettings.Show()
            songSettings.Label9.Text = 4
            Me.Hide()

        End If
        If Label4.Text = 5 Then
            songSettings.Show()
            songSettings.Label9.Text = 5
            Me.Hide()

        End If
        If Label4.Text = 6 Then
            songSettings.Show()
            songSettings.Label9.Text = 6
            Me.Hide()

        End If
        If Label4.Text = 7 Then
            songSettings.Show()
            songSettings.Label9.Text = 7
            Me.Hide()

        End If
        If Label4.Text = 8 Then
            songSettings.Show()
            songSettings.Label9.Text = 8
            Me.Hide()

        End If
        If Label4.Text = 9 Then
            songSettings.Show()
            songSettings.Label9.Text = 9
            Me.Hide()

        End If
        If Label4.Text = 10 Then
            songSettings.Show()
            songSettings.Label9.Text = 10
            Me.Hide()

        End If
        If Label4.Text = 11 Then
            songSettings.Show()
            songSettings.Label9.Text = 11
            Me.Hide()

        End If
        If Label4.Text = 12 Then
            songSettings.Show()
            songSettings.Label9.Text = 12
            Me.Hide()

        End If
        If Label4.Text = 13 Then
            songSettings.Show()
            songSettings.Label9.Text = 13
            Me.Hide()

        End If
        If Label4.Text = 14 Then
            songSettings.Show()
            songSettings.Label9.Text = 14
            Me.Hide()

        End If
        If Label4.Text = 15 Then
            songSettings.Show()
            songSettings.Label9.Text = 15
            Me.Hide()

        End If
        If Label4.Text = 16 Then
            songSettings.Show()
            songSettings.Label9.Text = 16
            Me.Hide()

        End If
        If Label4.Text = 17 Then
            songSettings.Show()
            songSettings.Label9.Text = 17
            Me.Hide()

        End If
        If Label4.Text = 18 Then
            songSettings.Show()
            songSettings.Label9.Text = 18
            Me.Hide()

        End If
        If Label4.Text = 19 Then
            songSettings.Show()
            songSettings.Label9.Text = 19
            Me.Hide()

        End If
        If Label4.Text = 20 Then
            songSettings.Show()
            songSettings.Label9.Text = 20
            Me.Hide()

        End If
        If Label4.Text = 21 Then
            songSettings.Show()
            songSettings.Label9.Text = 21
            Me.Hide()

        End If
        If Label4.Text = 22 Then
            songSettings.Show()
            songSettings.Label9.Text = 22
            Me.Hide()

        End If
        If Label4.Text = 23 Then
            songSettings.Show()
            songSettings.Label9.Text = 23
            Me.Hide()

        End If
        If Label4.Text = 24 Then
            songSettings.Show()
            songSettings.Label9.Text = 24
            Me.Hide()

        End If
        If Label4.Text = 25 Then
            songSettings.Show()
            songSettings.Label9.Text = 25
            Me.Hide()

        End If
        If Label4.Text = 26 Then
            songSettings.Show()
            songSettings.Label9.Text = 26
            Me.Hide()

        End If
        If Label4.Text = 27 Then
            songSettings.Show()
            songSettings.Label9.Text = 27
            Me.Hide()

        End If
        If Label4.Text = 28 Then
            songSettings.Show()
            songSettings.Label9.Text = 28
            Me.Hide()

        End If
        If Label4.Text = 29 Then
            songSettings.Show()
            songSettings.Label9.Text = 29
            Me.Hide()

        End If
        If Label4.Text = 30 Then
            songSettings.Show()
            songSettings.Label9.Text = 30
            Me.Hide()

        End If
        If Label4.Text = 31 Then
            songSettings.Show()
            songSettings.Label9.Text = 31
            Me.Hide()

        End If
    End Sub

    Private Sub filmsettings1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Making Label7 a child of Pic means its Location is measured from Pic's top-left corner
        ' and it draws on top of Pic, so a transparent label background shows the picture rather
        ' than the form behind it.
        Label7.Parent = Pic
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Unlike the calendar path, which only hides this form, Close disposes it. The next use of
        ' the Songsettingsdate default instance therefore builds a fresh form with its fields back
        ' at their initial values.
        frmmain2.Show()
        Me.Close()
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        ' Process.Start hands the fixed web address to the shell, which opens it with the system's
        ' default handler for web links.
        Process.Start("http://www.pelrenex.com")
    End Sub

    Private Sub Label7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        ' MouseEnter and MouseLeave work as a pair: the color set here on hover is replaced by
        ' Cornsilk when the pointer leaves, not by whatever color the label had before.
        Label7.ForeColor = Color.Aqua
    End Sub

    Private Sub Label7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        ' Cornsilk is hard-coded here, so if the label's designer color changes, this line must
        ' change with it or the label will switch colors after the first hover.
        Label7.ForeColor = Color.Cornsilk
    End Sub
End Class
