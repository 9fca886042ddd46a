' Drives a start screen form. On load it moves the labels onto the picture box. Timer1 keeps the
' date and time labels current, and Timer2 checks the year in Label6 once to choose one of two
' paths. If the year matches, Timer3 counts i down from 30 in Label8 and then opens
' AutoStartScrren and PlayControl by itself; otherwise Timer4 shows a message box and ends the
' program. Each navigation click stops Timer3 before it shows another form and hides this one.
Imports Microsoft.Win32
Imports System.Data.OleDb



Public Class main

    ''' <summary>
    ''' Position of the last mouse press inside Pic, in pixels from its top-left corner; izquierda
    ''' holds X and alto holds Y.
    ''' </summary>
    Dim izquierda As Integer
    Dim alto As Integer
    Dim no As Boolean = False

    Private Sub PictureBox1_MouseDown( _
            ByVal sender As Object, _
            ByVal e As System.Windows.Forms.MouseEventArgs) _
            Handles Pic.MouseDown
        Try
            izquierda = e.X
            alto = e.Y
            ' Only a left-button press sets the four-way move cursor on Pic and on the form; a
            ' press with another button still records its position above.
            If e.Button = MouseButtons.Left Then
                Pic.Cursor = Cursors.SizeAll
                Me.Cursor = Cursors.SizeAll
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Pic_MouseLeave(sender As Object, e As EventArgs) Handles Pic.MouseLeave
    End Sub
    Private Sub Pic_MouseMove(sender As Object, e As MouseEventArgs) Handles Pic.MouseMove
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Refreshes the clock and date labels on every tick; Label6 gets the four-digit year that
        ' Timer2_Tick later compares.
        Label1.Text = TimeOfDay
        Dim T As Date = Date.Today
        Dim time As String = Now.ToString("hh:mm:ss")
        ' On 5 March, for example, Label10 shows 05/03 followed by the year, and Label4 shows 03.
        Dim day As String = Now.ToString("dd/MM/yyyy")
        Dim month As String = Now.ToString("MM")
        Dim year As String = Now.ToString("yyyy")

        Label10.Text = day
        Label4.Text = month
        Label6.Text = year

    End Sub
    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs)

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs)

    End Sub
    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs)
    End Sub
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Dim i As Integer
    Private Sub frmmain5_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Start value of the countdown that Timer3_Tick runs.
        i = 30

        ' Making Pic the parent puts these labels inside the picture box, so they draw over its
        ' image and their locations are measured from Pic rather than from the form.
        Label5.Parent = Pic
        Label2.Parent = Pic
        Label8.Parent = Pic
        Label9.Parent = Pic
        Label10.Parent = Pic
        Label4.Parent = Pic
        Label6.Parent = Pic
        Label3.Parent = Pic
        Label7.Parent = Pic

    End Sub

    Private Sub Label7_Click(sender As System.Object, e As System.EventArgs)
        Process.Start("http://www.partner.example")
    End Sub

    Private Sub Label7_MouseEnter(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub Label7_MouseLeave(sender As Object, e As EventArgs)
    End Sub

    Private Sub Label7_Click_1(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Opens the address with the system's default handler through the shell.
    ''' </summary>
    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        Process.Start("http://www.vendor.example")
    End Sub

    ''' <summary>
    ''' Label5 changes colour while the pointer is over it, and the leave handler below restores the
    ''' other colour.
    ''' </summary>
    Private Sub Label5_MouseEnter(sender As Object, e As EventArgs) Handles Label5.MouseEnter
        Label5.ForeColor = Color.Aqua
    End Sub

    Private Sub Label5_MouseLeave(sender As Object, e As EventArgs) Handles Label5.MouseLeave
        Label5.ForeColor = Color.Cornsilk
    End Sub

    Private Sub btnsettings1_Click(sender As Object, e As EventArgs) Handles btnsettings1.Click

    End Sub

    ''' <summary>
    ''' Entering btnsettings1 hides it and shows btnsettings2 in its place, so the click that
    ''' navigates lands on btnsettings2; leaving btnsettings2 swaps them back. The play, help and
    ''' exit pairs below work the same way.
    ''' </summary>
    Private Sub btnsettings1_MouseEnter(sender As Object, e As EventArgs) Handles btnsettings1.MouseEnter
        btnsettings1.Visible = False
        btnsettings2.Visible = True
    End Sub

    Private Sub btnsettings2_Click(sender As Object, e As EventArgs) Handles btnsettings2.Click
        ' Stops the countdown first so Timer3_Tick cannot open PlayControl while the settings form
        ' is shown; the main form is hidden, not closed, so it stays loaded.
        Timer3.Enabled = False
        frmmain2.Show()
        Me.Hide()
    End Sub

    Private Sub btnsettings2_MouseLeave(sender As Object, e As EventArgs) Handles btnsettings2.MouseLeave
        btnsettings1.Visible = True
        btnsettings2.Visible = False
    End Sub

    Private Sub btnplay1_Click(sender As Object, e As EventArgs) Handles btnplay1.Click

    End Sub

    Private Sub btnplay1_MouseEnter(sender As Object, e As EventArgs) Handles btnplay1.MouseEnter
        btnplay1.Visible = False
        btnplay2.Visible = True
    End Sub

    Private Sub btnplay2_MouseLeave(sender As Object, e As EventArgs) Handles btnplay2.MouseLeave
        btnplay1.Visible = True
        btnplay2.Visible = False
    End Sub

    Private Sub btnplay2_Click(sender As Object, e As EventArgs) Handles btnplay2.Click
        Timer3.Enabled = False
        PlayControl.Show()
        Me.Hide()
    End Sub

    Private Sub btnhelp1_Click(sender As Object, e As EventArgs) Handles btnhelp1.Click

    End Sub

    Private Sub btnhelp1_MouseEnter(sender As Object, e As EventArgs) Handles btnhelp1.MouseEnter
        btnhelp1.Visible = False
        btnhelp2.Visible = True
    End Sub

    Private Sub btnhelp2_Click(sender As Object, e As EventArgs) Handles btnhelp2.Click
        Timer3.Enabled = False
        About.Show()
        Me.Hide()
    End Sub

    Private Sub btnhelp2_MouseLeave(sender As Object, e As EventArgs) Handles btnhelp2.MouseLeave
        btnhelp1.Visible = True
        btnhelp2.Visible = False
    End Sub

    Private Sub btnexit1_Click(sender As Object, e As EventArgs) Handles btnexit1.Click

    End Sub

    Private Sub btnexit1_MouseEnter(sender As Object, e As EventArgs) Handles btnexit1.MouseEnter
        btnexit1.Visible = False
        btnexit2.Visible = True
    End Sub

    ''' <summary>
    ''' End stops the whole process at once, without raising the forms' closing events.
    ''' </summary>
    Private Sub btnexit2_Click(sender As Object, e As EventArgs) Handles btnexit2.Click
        End
    End Sub

    Private Sub btnexit2_MouseLeave(sender As Object, e As EventArgs) Handles btnexit2.MouseLeave
        btnexit1.Visible = True
        btnexit2.Visible = False
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Both branches disable Timer2, so it acts once each time it is enabled. The label text is
        ' converted to a number for the comparison, which relies on Timer1_Tick having already
        ' written the year into Label6.
        If Label6.Text = 2024 Then
            Timer3.Enabled = True
            Timer2.Enabled = False
        Else
            Timer4.Enabled = True
            Timer2.Enabled = False
        End If

    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        ' With i starting at 30, the ticks show 29 down to 0 in Label8, and the thirty-first tick
        ' takes this branch and resets i, so a later countdown starts over.
        If i = 0 Then
            i = 30

            AutoStartScrren.Show()

            ' PlayControl opens with both group boxes usable, Button1, Button4 and Button5
            ' disabled, and Label3 shown; Timer3 is then stopped so the switch happens only once.
            PlayControl.Show()
            PlayControl.Label3.Visible = True
            PlayControl.GroupBox1.Enabled = True
            PlayControl.GroupBox2.Enabled = True
            PlayControl.Button4.Enabled = False
            PlayControl.Button1.Enabled = False
            PlayControl.Button5.Enabled = False
            PlayControl.Label3.Visible = True
            Timer3.Enabled = False

            Me.Hide()
        Else
            i -= 1
            Label8.Text = i
        End If
    End Sub

    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        ' Both timers stop before the modal message box, so neither can tick while it waits; End
        ' then closes the program.
        Timer3.Enabled = False
        Timer4.Enabled = False
        MsgBox("This Software is Not Active,Please Conatct- Vendor Support, 0088 00000000000, 0088 000000000 (BD), 0039 0000000000 (IT), email: support@vendor.example, web: www.vendor.example")

        End
    End Sub

    Private Sub pic1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label18_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Pic_Click(sender As Object, e As EventArgs) Handles Pic.Click

    End Sub

    Private Sub Label7_Click_2(sender As Object, e As EventArgs) Handles Label7.Click

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
