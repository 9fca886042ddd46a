' Runs a main menu screen that shows a clock and date, swaps paired buttons on hover to open other
' forms, and counts down to open an auto-start screen. Timer1 writes the month and year into
' Label5 and Label6, and Timer2 later reads them back as numbers. When either value passes its
' limit, Timer2 enables Timer4, which shows a notice and ends the program. The counter i is shared
' by the Load handler and Timer3, and every navigation click stops Timer3 before hiding this form.
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Security



Public Class frmmain1

    Dim file_name As String
    Dim copy_path As String


    ''' <summary>
    ''' Hold the last mouse-press point, in Pic's coordinates, which PictureBox1_MouseDown records.
    ''' </summary>
    Dim izquierda As Integer
    Dim alto As Integer
    Dim no As Boolean = False
    Private Declare Function SystemParametersInfo Lib "user32" Alias "SystemParametersInfoA" (ByVal uAction As Integer, ByVal uParam As Integer, ByVal lpvParam As String, ByVal fuWinIni As Integer) As Integer

    ''' <summary>
    ''' Left presses also switch both Pic and the form to the move cursor, and the empty Catch
    ''' discards any exception.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pic.MouseDown
        Try
            izquierda = e.X
            alto = e.Y
            If e.Button = MouseButtons.Left Then
                Pic.Cursor = Cursors.SizeAll
                Me.Cursor = Cursors.SizeAll
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Pic_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Pic.MouseLeave


    End Sub

    Private Sub Pic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pic.MouseMove

    End Sub

    ''' <summary>
    ''' End stops the whole application at once rather than closing only this form.
    ''' </summary>
    Private Sub pic1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic1.Click
        End
    End Sub


    ''' <summary>
    ''' Label5 gets the two-digit month (March gives "03") and Label6 the four-digit year, both of
    ''' which Timer2_Tick later compares as numbers.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label1.Text = TimeOfDay

        Dim S As String
        Dim t As String
        Dim year As String
        Dim d As String
        Dim D1 As Date = Date.Today

        d = Now.ToString("hh:mm:ss")
        t = Now.ToString("dd/MM/yyyy")
        S = Now.ToString("MM")

        year = Now.ToString("yyyy")
        Label10.Text = t
        Label5.Text = S
        Label6.Text = year

    End Sub

    ''' <summary>
    ''' Countdown shared by the Load handler, which sets it to 30, and Timer3_Tick, which decrements
    ''' and resets it.
    ''' </summary>
    Private i As Integer

    Private Sub btnsettings1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsettings1.Click

    End Sub
  
    ''' <summary>
    ''' Each menu button is a pair of overlapping controls. Entering the "1" control hides it and
    ''' shows the "2" control, leaving the "2" control restores the pair, and only the "2" control's
    ''' Click does anything.
    ''' </summary>
    Private Sub btnsettings1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnsettings1.MouseEnter
        btnsettings1.Visible = False
        btnsettings2.Visible = True

    End Sub
    ''' <summary>
    ''' Timer3 is stopped first because it keeps ticking while this form is hidden and would
    ''' otherwise still open AutoStartScrren.
    ''' </summary>
    Private Sub btnsettings2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsettings2.Click
        Timer3.Enabled = False
        frmmain2.Show()
        Me.Hide()

    End Sub
    Private Sub btnsettings2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnsettings2.MouseLeave
        btnsettings1.Visible = True
        btnsettings2.Visible = False
    End Sub

    Private Sub btnplay1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnplay1.Click

    End Sub
    Private Sub btnplay2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnplay2.Click
        Timer3.Enabled = False
        PlayControl.Show()
        Me.Hide()
      
    End Sub
    Private Sub btnplay1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnplay1.MouseEnter
        btnplay1.Visible = False
        btnplay2.Visible = True

    End Sub
    Private Sub btnplay2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnplay2.MouseLeave
        btnplay1.Visible = True
        btnplay2.Visible = False
    End Sub

    ''' <summary>
    ''' Reparenting the labels onto Pic draws them over the picture, and their Location values now
    ''' count from Pic's corner instead of the form's.
    ''' </summary>
    Private Sub frmmain1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        i = 30
        Label2.Parent = Pic
        Label3.Parent = Pic
        Label4.Parent = Pic
        Label7.Parent = Pic
    End Sub

    Private Sub btnhelp2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnhelp2.Click
        Timer3.Enabled = False
        About.Show()
        Me.Hide()
    End Sub
    Private Sub btnhelp1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnhelp1.MouseEnter
        btnhelp1.Visible = False
        btnhelp2.Visible = True

    End Sub
    Private Sub btnhelp2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnhelp2.MouseLeave
        btnhelp1.Visible = True
        btnhelp2.Visible = False
    End Sub
   
    Private Sub btnexit2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnexit2.MouseLeave
        btnexit1.Visible = True
        btnexit2.Visible = False
        
    End Sub

    Private Sub btnexit2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit2.Click
        End
    End Sub
  
    Private Sub btnexit1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit1.Click

    End Sub
    Private Sub btnexit1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnexit1.MouseEnter
        btnexit1.Visible = False
        btnexit2.Visible = True


    End Sub
    Private Sub btnhelp1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnhelp1.Click

    End Sub

    ''' <summary>
    ''' Minimizes the form rather than closing it.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Fires once, then turns itself off and starts the Timer3 countdown. The label text is
    ''' converted to a number for each comparison, so a Label5 of "11" enables Timer4 while "10"
    ''' does not, and a Label6 of "2014" also does. Text that is not a number would make the
    ''' conversion throw.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If Label5.Text > 10 Then
            Timer4.Enabled = True
        End If
        If Label6.Text > 2013 Then
            Timer4.Enabled = True
        End If
        Timer3.Enabled = True
        Timer2.Enabled = False
    End Sub

    Private Sub frmmain1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

    End Sub

    Private Sub frmmain1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    ''' <summary>
    ''' Starting from 30, ticks show 29 down to 0 in Label3, and the 31st tick resets i and shows
    ''' AutoStartScrren. The timer stays enabled, so the cycle repeats.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        If i = 0 Then
            i = 30
            AutoStartScrren.Show()

        Else
            i -= 1
            Label3.Text = i
        End If
    End Sub

    ''' <summary>
    ''' Both timers are stopped before the message box because MsgBox keeps processing messages, and
    ''' further ticks could otherwise run while it waits. The program ends once the box is
    ''' dismissed.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Timer3.Enabled = False
        Timer4.Enabled = False
        MsgBox("This Software is Not Active                                                                                  Please Conatct- Support Desk, 0000 00000000000 (BD), 0000 0000000000 (IT)")
        End
    End Sub

    ''' <summary>
    ''' Opens the address with the system's default handler.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Process.Start("http://www.vendor.example")
    End Sub


    ''' <summary>
    ''' Hover styling: the colour changes here, and MouseLeave sets the colour back.
    ''' </summary>
    Private Sub Label7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        Label7.ForeColor = Color.Aqua
        Label7.Cursor = Cursors.Hand
    End Sub

    Private Sub Label7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Label7.ForeColor = Color.Cornsilk
    End Sub
End Class
