' Saves the song screen's list contents to three text files and then opens the break screen, and
' lets buttons copy typed text into labels. Each of the three timer handlers runs the same steps.
' First, ListBox12 is reset to hold only Label21's text. Next, ListBox10, ListBox11 and ListBox12
' are written line by line to Lfileno.txt, Lfname.txt and Ltpos.txt. Last, BreackScreen is shown
' with a code in its Label9 and ListBox2's text in its Label7, its Timer4 is started, and this
' form closes. The handlers differ only in that code.
Imports System.IO
Partial Public Class Songscreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label3 to Label6 are filled from TextBox1 by Button3, Button5, Button6 and Button7.
    ''' </summary>
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

    ''' <summary>
    ''' Sends code "2" to BreackScreen; Timer10 and Timer11 differ only in sending "3" and "4".
    ''' </summary>
    Private Sub Timer9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer9.Tick
        ' ListBox12 gets exactly one item, so Ltpos.txt gets exactly one line. The string "0" is
        ' implicitly converted to the integer index 0.
        ListBox12.Items.Clear()
        ListBox12.Items.Add(Label21.Text)
        ListBox12.SelectedIndex = "0"

        ' write all file numbers from the listbox
        Dim I As Integer = -1
        ' Creating the StreamWriter replaces any earlier contents of the file. The writer is
        ' closed only in the Catch block below.
        Dim filewrite1 As New StreamWriter("D:\channelHD\song prev position\Lfileno.txt")
        Dim cIndexa As Integer = ListBox10.SelectedIndex
        Try
            Do Until I = ListBox10.Items.Count
                ListBox10.SelectedIndex = I + 1
                filewrite1.WriteLine(ListBox10.SelectedItem)
                I += 1
            Loop
        Catch ex As Exception
            ' Closing here flushes the lines written so far to disk. The selection that was
            ' current before the loop is then put back.
            filewrite1.Close()
            ListBox10.SelectedIndex = cIndexa
        End Try

        ' write all file names from the listbox
        Dim k As Integer = -1
        ' Same pattern as above: every ListBox11 item is written in order, and the out-of-range
        ' index at the end closes the file.
        Dim filewrite2 As New StreamWriter("D:\channelHD\song prev position\Lfname.txt")
        Dim cIndexb As Integer = ListBox11.SelectedIndex
        Try
            Do Until k = ListBox11.Items.Count
                ListBox11.SelectedIndex = k + 1
                filewrite2.WriteLine(ListBox11.SelectedItem)
                k += 1
            Loop
        Catch ex As Exception
            filewrite2.Close()
            ListBox11.SelectedIndex = cIndexb
        End Try

        ' write the position from the listbox
        Dim j As Integer = -1
        ' With ListBox12 holding only Label21's text, this writes one line and throws on index 1.
        Dim filewrite3 As New StreamWriter("D:\channelHD\song prev position\Ltpos.txt")
        Dim cIndexc As Integer = ListBox12.SelectedIndex
        Try
            Do Until j = ListBox12.Items.Count
                ListBox12.SelectedIndex = j + 1
                filewrite3.WriteLine(ListBox12.SelectedItem)
                j += 1
            Loop
        Catch ex As Exception
            filewrite3.Close()
            ListBox12.SelectedIndex = cIndexc
        End Try
        ' Label9 and Label7 are set after Show, and Timer4 is enabled last, so BreackScreen's
        ' timer starts with both labels already filled. Closing this form ends the hand-off.
        BreackScreen.Show()
        BreackScreen.Label9.Text = "2"
        BreackScreen.Label7.Text = ListBox2.Text
        BreackScreen.Timer4.Enabled = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Same save-and-switch sequence as Timer9_Tick, but it passes "3" to BreackScreen.
    ''' </summary>
    Private Sub Timer10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer10.Tick
        ListBox12.Items.Clear()
        ListBox12.Items.Add(Label21.Text)
        ListBox12.SelectedIndex = "0"

        ' write all file numbers from the listbox
        Dim I As Integer = -1
        Dim filewrite1 As New StreamWriter("D:\channelHD\song prev position\Lfileno.txt")
        Dim cIndexa As Integer = ListBox10.SelectedIndex
        Try
            Do Until I = ListBox10.Items.Count
                ListBox10.SelectedIndex = I + 1
                filewrite1.WriteLine(ListBox10.SelectedItem)
                I += 1
            Loop
        Catch ex As Exception
            filewrite1.Close()
            ListBox10.SelectedIndex = cIndexa
        End Try

        ' write all file names from the listbox
        Dim k As Integer = -1
        Dim filewrite2 As New StreamWriter("D:\channelHD\song prev position\Lfname.txt")
        Dim cIndexb As Integer = ListBox11.SelectedIndex
        Try
            Do Until k = ListBox11.Items.Count
                ListBox11.SelectedIndex = k + 1
                filewrite2.WriteLine(ListBox11.SelectedItem)
                k += 1
            Loop
        Catch ex As Exception
            filewrite2.Close()
            ListBox11.SelectedIndex = cIndexb
        End Try

        ' write the position from the listbox
        Dim j As Integer = -1
        Dim filewrite3 As New StreamWriter("D:\channelHD\song prev position\Ltpos.txt")
        Dim cIndexc As Integer = ListBox12.SelectedIndex
        Try
            Do Until j = ListBox12.Items.Count
                ListBox12.SelectedIndex = j + 1
                filewrite3.WriteLine(ListBox12.SelectedItem)
                j += 1
            Loop
        Catch ex As Exception
            filewrite3.Close()
            ListBox12.SelectedIndex = cIndexc
        End Try
        BreackScreen.Show()
        ' "3" marks that Timer10 started this break.
        BreackScreen.Label9.Text = "3"
        BreackScreen.Label7.Text = ListBox2.Text
        BreackScreen.Timer4.Enabled = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Same save-and-switch sequence as Timer9_Tick, but it passes "4" to BreackScreen.
    ''' </summary>
    Private Sub Timer11_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer11.Tick
        ListBox12.Items.Clear()
        ListBox12.Items.Add(Label21.Text)
        ListBox12.SelectedIndex = "0"

        ' write all file numbers from the listbox
        Dim I As Integer = -1
        Dim filewrite1 As New StreamWriter("D:\channelHD\song prev position\Lfileno.txt")
        Dim cIndexa As Integer = ListBox10.SelectedIndex
        Try
            Do Until I = ListBox10.Items.Count
                ListBox10.SelectedIndex = I + 1
                filewrite1.WriteLine(ListBox10.SelectedItem)
                I += 1
            Loop
        Catch ex As Exception
            filewrite1.Close()
            ListBox10.SelectedIndex = cIndexa
        End Try

        ' write all file names from the listbox
        Dim k As Integer = -1
        Dim filewrite2 As New StreamWriter("D:\channelHD\song prev position\Lfname.txt")
        Dim cIndexb As Integer = ListBox11.SelectedIndex
        Try
            Do Until k = ListBox11.Items.Count
                ListBox11.SelectedIndex = k + 1
                filewrite2.WriteLine(ListBox11.SelectedItem)
                k += 1
            Loop
        Catch ex As Exception
            filewrite2.Close()
            ListBox11.SelectedIndex = cIndexb
        End Try

        ' write the position from the listbox
        Dim j As Integer = -1
        Dim filewrite3 As New StreamWriter("D:\channelHD\song prev position\Ltpos.txt")
        Dim cIndexc As Integer = ListBox12.SelectedIndex
        Try
            Do Until j = ListBox12.Items.Count
                ListBox12.SelectedIndex = j + 1
                filewrite3.WriteLine(ListBox12.SelectedItem)
                j += 1
            Loop
        Catch ex As Exception
            filewrite3.Close()
            ListBox12.SelectedIndex = cIndexc
        End Try
        BreackScreen.Show()
        ' "4" marks that Timer11 started this break.
        BreackScreen.Label9.Text = "4"
        BreackScreen.Label7.Text = ListBox2.Text
        BreackScreen.Timer4.Enabled = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Each button from here down copies TextBox1's current text into its own label and replaces
    ''' that label's earlier text.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Label3.Text = TextBox1.Text
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Label4.Text = TextBox1.Text
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Label5.Text = TextBox1.Text
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Label6.Text = TextBox1.Text
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Label7.Text = TextBox1.Text
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Label8.Text = TextBox1.Text
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Button10 to Button13 fill Label27 to Label30, after Button8 and Button9 fill Label7 and
        ' Label8.
        Label27.Text = TextBox1.Text
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Label28.Text = TextBox1.Text
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Label29.Text = TextBox1.Text
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Label30.Text = TextBox1.Text
    End Sub
End Class
