''' <summary>
''' Shows a live clock and a month calendar. Picking a date opens FilmDate1 with the chosen day of
''' the month and hides this form. Button1 goes back to frmmain2 and closes this form. Label7 is
''' placed on top of Pic and works as a hover-highlighted link that opens a web page.
''' </summary>
Public Class filmsettings1
    Dim izquierda As Integer
    Dim alto As Integer
    Dim no As Boolean = False

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pic.MouseDown
    End Sub

    Private Sub Pic_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic.MouseLeave
    End Sub

    Private Sub Pic_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pic.MouseMove
    End Sub

    Private Sub pic1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' TimeOfDay is a Date, so it is turned into text using the current culture's time format.
        ' The label refreshes at the timer's interval, so it lags the real time by up to one
        ' interval.
        Label1.Text = TimeOfDay
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    ''' <summary>
    ''' This handles DateSelected, not DateChanged, so it runs only when the user commits a
    ''' selection by clicking or pressing Enter. Scrolling between months does not run it.
    ''' </summary>
    Private Sub MonthCalendar1_DateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        ' SelectionStart.Day is always between 1 and 31. It is stored as text, and each If below
        ' converts that text back to a number for the comparison. For example, picking the 14th
        ' sets Label4 to "14", and only the "= 14" branch matches.
        Label4.Text = MonthCalendar1.SelectionStart.Day
        ' Exactly one of the 31 branches matches any selected day. Every branch does the same
        ' three steps, so a change to the hand-off must be repeated in all of them.
        If Label4.Text = 1 Then
            ' The next form is shown before this one is hidden, so a visible window is on screen
            ' at every step of the switch.
            FilmDate1.Show()
            ' The day reaches FilmDate1 only as Label9's text. FilmDate1 must read the selected
            ' day from that label.
            FilmDate1.Label9.Text = 1
            ' Hide keeps this form and its calendar state alive so it can be shown again. Button1
            ' instead uses Close.
            Me.Hide()
        End If
        If Label4.Text = 2 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 2
            Me.Hide()
        End If
        If Label4.Text = 3 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 3
            Me.Hide()
        End If
        If Label4.Text = 4 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 4
            Me.Hide()
        End If
        If Label4.Text = 5 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 5
            Me.Hide()
        End If
        If Label4.Text = 6 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 6
            Me.Hide()
        End If
        If Label4.Text = 7 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 7
            Me.Hide()
        End If
        If Label4.Text = 8 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 8
            Me.Hide()
        End If
        If Label4.Text = 9 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 9
            Me.Hide()
        End If
        If Label4.Text = 10 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 10
            Me.Hide()
        End If
        If Label4.Text = 11 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 11
            Me.Hide()
        End If
        If Label4.Text = 12 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 12
            Me.Hide()
        End If
        If Label4.Text = 13 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 13
            Me.Hide()
        End If
        If Label4.Text = 14 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 14
            Me.Hide()
        End If
        If Label4.Text = 15 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 15
            Me.Hide()
        End If
        If Label4.Text = 16 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 16
            Me.Hide()
        End If
        If Label4.Text = 17 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 17
            Me.Hide()
        End If
        If Label4.Text = 18 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 18
            Me.Hide()
        End If
        If Label4.Text = 19 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 19
            Me.Hide()
        End If
        If Label4.Text = 20 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 20
            Me.Hide()
        End If
        If Label4.Text = 21 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 21
            Me.Hide()
        End If
        If Label4.Text = 22 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 22
            Me.Hide()
        End If
        If Label4.Text = 23 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 23
            Me.Hide()
        End If
        If Label4.Text = 24 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 24
            Me.Hide()
        End If
        If Label4.Text = 25 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 25
            Me.Hide()
        End If
        If Label4.Text = 26 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 26
            Me.Hide()
        End If
        If Label4.Text = 27 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 27
            Me.Hide()
        End If
        If Label4.Text = 28 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 28
            Me.Hide()
        End If
        If Label4.Text = 29 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 29
            Me.Hide()
        End If
        If Label4.Text = 30 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 30
            Me.Hide()
        End If
        ' This is the last possible day. No selection falls through all the branches, so the form
        ' is always replaced after a pick.
        If Label4.Text = 31 Then
            FilmDate1.Show()
            FilmDate1.Label9.Text = 31
            Me.Hide()
        End If
    End Sub
    Private Sub filmsettings1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With Pic as its parent, Label7's Location is measured from Pic's top-left corner, and
        ' the label is drawn over the picture.
        Label7.Parent = Me.Pic
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' frmmain2 is shown before this form closes, so the switch back never leaves the user
        ' without a window.
        frmmain2.Show()
        ' Close ends this form rather than hiding it. A later return must show it again, and its
        ' earlier calendar state is not kept.
        Me.Close()
    End Sub

    Private Sub Label7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.Click
        ' Process.Start hands the web address to the shell, which opens it in the system's default
        ' browser.
        Process.Start("http://www.vendor.example")
    End Sub

    Private Sub Label7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        ' The link turns Aqua while the pointer is over it, as hover feedback.
        Label7.ForeColor = Color.Aqua
    End Sub

    Private Sub Label7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        ' The link goes back to Cornsilk when the pointer leaves, which undoes the hover colour.
        Label7.ForeColor = Color.Cornsilk

    End Sub
End Class
