' Saves the song form's list state to three text files and then hands control to the schedule
' screen, once for each of six timers. Each tick handler writes every item of ListBox10 to
' Lfileno.txt, every item of ListBox11 to Lfname.txt, and Label21's text (staged through
' ListBox12) to Ltpos.txt. It then shows schedulescreen, puts a digit from 2 to 7 in its Label50,
' enables its Timer4 and closes this form. The six handlers are identical apart from that digit.
' One button ends the whole program.
Imports System.IO
Imports System.Threading
Imports System.Management


Partial Public Class Songscreen
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Timer21's handover: it saves the three lists, then sends schedulescreen the value "2". The
    ''' same steps recur in Timer22 to Timer26, which differ only in that value.
    ''' </summary>
    Private Sub Timer21_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer21.Tick
        ' ListBox12 is rebuilt so that it holds exactly one item, Label21's current text. The
        ' generic write loop below can then save that text to Ltpos.txt like any other list.
        ListBox12.Items.Clear()
        ListBox12.Items.Add(Label21.Text)
        ' The string "0" is implicitly converted to the Integer 0, so the single item just added
        ' becomes the selection.
        ListBox12.SelectedIndex = "0"

        Dim i, j, k As Integer
        i = -1
        ' This constructor creates the file or truncates an existing one. The file therefore holds
        ' only what this tick writes, even if the list turns out to be empty.
        Dim LFileNowriter As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfileno.txt")
        Dim LListnotxt2 As Integer
        ' The current selection is stored so it can be put back after the loop has moved the
        ' selection through every item.
        LListnotxt2 = ListBox10.SelectedIndex
        Try
            ' The Until test never becomes true, so the exception is the only way out of the loop.
            ' With 3 items, i goes -1, 0, 1, 2 and indexes 0, 1 and 2 are selected and written.
            ' Then i = 2 asks for index 3, and the ListBox setter throws
            ' ArgumentOutOfRangeException. With 0 items, the first request for index 0 throws, and
            ' the file is left empty.
            Do Until i = ListBox10.Items.Count
                ListBox10.SelectedIndex = i + 1
                ' WriteLine(Object) writes the item's ToString text, one line for each list entry,
                ' in list order.
                LFileNowriter.WriteLine(ListBox10.SelectedItem)
                i = i + 1
            Loop
        Catch ex As Exception
            ' Closing here flushes the buffered lines to disk. This Catch is the only place the
            ' writer is closed, which depends on the loop always ending by exception. Restoring
            ' the saved index may be -1 if nothing was selected, which the ListBox accepts.
            LFileNowriter.Close()
            ListBox10.SelectedIndex = LListnotxt2
        End Try

        j = -1
        ' Lfname.txt is written from ListBox11 in the same way. The exception at index Count ends
        ' the loop, and the Catch block closes the file and restores the earlier selection.
        Dim LFnamewriter As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfname.txt")
        Dim LListnotxt As Integer
        LListnotxt = ListBox11.SelectedIndex
        Try
            Do Until j = ListBox11.Items.Count
                ListBox11.SelectedIndex = j + 1
                LFnamewriter.WriteLine(ListBox11.SelectedItem)
                j = j + 1
            Loop
        Catch ex As Exception
            LFnamewriter.Close()
            ListBox11.SelectedIndex = LListnotxt
        End Try

        k = -1

        ' ListBox12 was just given one item, so Ltpos.txt gets a single line: Label21's text. The
        ' loop throws on its second pass, when it asks for index 1.
        Dim LTposwriter As New System.IO.StreamWriter("D:\channelHD\song prev position\Ltpos.txt")
        Dim LListnotxt3 As Integer
        LListnotxt3 = ListBox12.SelectedIndex
        Try
            Do Until k = ListBox12.Items.Count
                ListBox12.SelectedIndex = k + 1
                LTposwriter.WriteLine(ListBox12.SelectedItem)
                k = k + 1
            Loop
        Catch ex As Exception
            LTposwriter.Close()
            ListBox12.SelectedIndex = LListnotxt3
        End Try

        ' The order matters. schedulescreen is shown and given its value before its Timer4 starts,
        ' and only then does this form close, so the new screen is already up when this one goes
        ' away.
        schedulescreen.Show()
        ' This digit is the only thing the six handlers do differently. Timer21 sends 2, and each
        ' later timer sends one more, up to 7.
        schedulescreen.Label50.Text = "2"
        schedulescreen.Timer4.Enabled = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Timer22 performs the same save-and-handover as Timer21. It rewrites Lfileno.txt, Lfname.txt
    ''' and Ltpos.txt from ListBox10, ListBox11 and Label21, then passes "3".
    ''' </summary>
    Private Sub Timer22_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer22.Tick

        ListBox12.Items.Clear()
        ListBox12.Items.Add(Label21.Text)
        ListBox12.SelectedIndex = "0"

        Dim i, j, k As Integer
        i = -1
        Dim LFileNowriter As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfileno.txt")
        Dim LListnotxt2 As Integer
        LListnotxt2 = ListBox10.SelectedIndex
        Try
            ' As in Timer21, the loop ends by the exception thrown when index Count is selected.
            ' The Catch block is where the file gets closed.
            Do Until i = ListBox10.Items.Count
                ListBox10.SelectedIndex = i + 1
                LFileNowriter.WriteLine(ListBox10.SelectedItem)
                i = i + 1
            Loop
        Catch ex As Exception
            LFileNowriter.Close()
            ListBox10.SelectedIndex = LListnotxt2
        End Try

        j = -1
        Dim LFnamewriter As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfname.txt")
        Dim LListnotxt As Integer
        LListnotxt = ListBox11.SelectedIndex
        Try
            Do Until j = ListBox11.Items.Count
                ListBox11.SelectedIndex = j + 1
                LFnamewriter.WriteLine(ListBox11.SelectedItem)
                j = j + 1
            Loop
        Catch ex As Exception
            LFnamewriter.Close()
            ListBox11.SelectedIndex = LListnotxt
        End Try

        k = -1

        Dim LTposwriter As New System.IO.StreamWriter("D:\channelHD\song prev position\Ltpos.txt")
        Dim LListnotxt3 As Integer
        LListnotxt3 = ListBox12.SelectedIndex
        Try
            Do Until k = ListBox12.Items.Count
                ListBox12.SelectedIndex = k + 1
                LTposwriter.WriteLine(ListBox12.SelectedItem)
                k = k + 1
            Loop
        Catch ex As Exception
            LTposwriter.Close()
            ListBox12.SelectedIndex = LListnotxt3
        End Try

        schedulescreen.Show()
        ' The value 3 identifies this timer to schedulescreen through Label50.
        schedulescreen.Label50.Text = "3"
        schedulescreen.Timer4.Enabled = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Timer23 repeats the save-and-handover steps and passes "4".
    ''' </summary>
    Private Sub Timer23_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer23.Tick

        ListBox12.Items.Clear()
        ListBox12.Items.Add(Label21.Text)
        ListBox12.SelectedIndex = "0"

        Dim i, j, k As Integer
        i = -1
        Dim LFileNowriter As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfileno.txt")
        Dim LListnotxt2 As Integer
        LListnotxt2 = ListBox10.SelectedIndex
        Try
            ' With N items in ListBox10, N lines are written before selecting index N throws.
            Do Until i = ListBox10.Items.Count
                ListBox10.SelectedIndex = i + 1
                LFileNowriter.WriteLine(ListBox10.SelectedItem)
                i = i + 1
            Loop
        Catch ex As Exception
            LFileNowriter.Close()
            ListBox10.SelectedIndex = LListnotxt2
        End Try

        j = -1
        Dim LFnamewriter As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfname.txt")
        Dim LListnotxt As Integer
        LListnotxt = ListBox11.SelectedIndex
        Try
            Do Until j = ListBox11.Items.Count
                ListBox11.SelectedIndex = j + 1
                LFnamewriter.WriteLine(ListBox11.SelectedItem)
                j = j + 1
            Loop
        Catch ex As Exception
            LFnamewriter.Close()
            ListBox11.SelectedIndex = LListnotxt
        End Try

        k = -1

        Dim LTposwriter As New System.IO.StreamWriter("D:\channelHD\song prev position\Ltpos.txt")
        Dim LListnotxt3 As Integer
        LListnotxt3 = ListBox12.SelectedIndex
        Try
            Do Until k = ListBox12.Items.Count
                ListBox12.SelectedIndex = k + 1
                LTposwriter.WriteLine(ListBox12.SelectedItem)
                k = k + 1
            Loop
        Catch ex As Exception
            LTposwriter.Close()
            ListBox12.SelectedIndex = LListnotxt3
        End Try

        schedulescreen.Show()
        ' The value 4 goes to schedulescreen, and its Timer4 is enabled before this form closes.
        schedulescreen.Label50.Text = "4"
        schedulescreen.Timer4.Enabled = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Timer24 repeats the save-and-handover steps and passes "5".
    ''' </summary>
    Private Sub Timer24_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer24.Tick

        ListBox12.Items.Clear()
        ListBox12.Items.Add(Label21.Text)
        ListBox12.SelectedIndex = "0"

        Dim i, j, k As Integer
        i = -1
        Dim LFileNowriter As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfileno.txt")
        Dim LListnotxt2 As Integer
        LListnotxt2 = ListBox10.SelectedIndex
        Try
            Do Until i = ListBox10.Items.Count
                ListBox10.SelectedIndex = i + 1
                LFileNowriter.WriteLine(ListBox10.SelectedItem)
                i = i + 1
            Loop
        Catch ex As Exception
            LFileNowriter.Close()
            ListBox10.SelectedIndex = LListnotxt2
        End Try

        j = -1
        Dim LFnamewriter As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfname.txt")
        Dim LListnotxt As Integer
        LListnotxt = ListBox11.SelectedIndex
        Try
            Do Until j = ListBox11.Items.Count
                ListBox11.SelectedIndex = j + 1
                LFnamewriter.WriteLine(ListBox11.SelectedItem)
                j = j + 1
            Loop
        Catch ex As Exception
            LFnamewriter.Close()
            ListBox11.SelectedIndex = LListnotxt
        End Try

        k = -1

        Dim LTposwriter As New System.IO.StreamWriter("D:\channelHD\song prev position\Ltpos.txt")
        Dim LListnotxt3 As Integer
        LListnotxt3 = ListBox12.SelectedIndex
        Try
            ' A single pass writes Label21's text, since ListBox12 was reset to one item at the
            ' top of this handler.
            Do Until k = ListBox12.Items.Count
                ListBox12.SelectedIndex = k + 1
                LTposwriter.WriteLine(ListBox12.SelectedItem)
                k = k + 1
            Loop
        Catch ex As Exception
            LTposwriter.Close()
            ListBox12.SelectedIndex = LListnotxt3
        End Try

        schedulescreen.Show()
        ' The value 5 is written to schedulescreen's Label50 before its Timer4 is enabled.
        schedulescreen.Label50.Text = "5"
        schedulescreen.Timer4.Enabled = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Timer25 repeats the save-and-handover steps and passes "6".
    ''' </summary>
    Private Sub Timer25_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer25.Tick

        ListBox12.Items.Clear()
        ListBox12.Items.Add(Label21.Text)
        ListBox12.SelectedIndex = "0"

        Dim i, j, k As Integer
        i = -1
        Dim LFileNowriter As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfileno.txt")
        Dim LListnotxt2 As Integer
        LListnotxt2 = ListBox10.SelectedIndex
        Try
            Do Until i = ListBox10.Items.Count
                ListBox10.SelectedIndex = i + 1
                LFileNowriter.WriteLine(ListBox10.SelectedItem)
                i = i + 1
            Loop
        Catch ex As Exception
            LFileNowriter.Close()
            ListBox10.SelectedIndex = LListnotxt2
        End Try

        j = -1
        ' Lfname.txt is truncated on open, so an empty ListBox11 leaves it empty rather than
        ' keeping earlier names.
        Dim LFnamewriter As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfname.txt")
        Dim LListnotxt As Integer
        LListnotxt = ListBox11.SelectedIndex
        Try
            Do Until j = ListBox11.Items.Count
                ListBox11.SelectedIndex = j + 1
                LFnamewriter.WriteLine(ListBox11.SelectedItem)
                j = j + 1
            Loop
        Catch ex As Exception
            LFnamewriter.Close()
            ListBox11.SelectedIndex = LListnotxt
        End Try

        k = -1

        Dim LTposwriter As New System.IO.StreamWriter("D:\channelHD\song prev position\Ltpos.txt")
        Dim LListnotxt3 As Integer
        LListnotxt3 = ListBox12.SelectedIndex
        Try
            Do Until k = ListBox12.Items.Count
                ListBox12.SelectedIndex = k + 1
                LTposwriter.WriteLine(ListBox12.SelectedItem)
                k = k + 1
            Loop
        Catch ex As Exception
            LTposwriter.Close()
            ListBox12.SelectedIndex = LListnotxt3
        End Try

        schedulescreen.Show()
        ' The value 6 goes to schedulescreen; this form then closes after Timer4 is turned on.
        schedulescreen.Label50.Text = "6"
        schedulescreen.Timer4.Enabled = True

        Me.Close()

    End Sub

    ''' <summary>
    ''' Timer26 is the last of the handover timers and passes "7". Its save steps are the same as
    ''' the others.
    ''' </summary>
    Private Sub Timer26_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer26.Tick

        ListBox12.Items.Clear()
        ListBox12.Items.Add(Label21.Text)
        ListBox12.SelectedIndex = "0"

        Dim i, j, k As Integer
        i = -1
        Dim LFileNowriter As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfileno.txt")
        Dim LListnotxt2 As Integer
        LListnotxt2 = ListBox10.SelectedIndex
        Try
            Do Until i = ListBox10.Items.Count
                ListBox10.SelectedIndex = i + 1
                LFileNowriter.WriteLine(ListBox10.SelectedItem)
                i = i + 1
            Loop
        Catch ex As Exception
            LFileNowriter.Close()
            ListBox10.SelectedIndex = LListnotxt2
        End Try

        j = -1
        Dim LFnamewriter As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfname.txt")
        Dim LListnotxt As Integer
        LListnotxt = ListBox11.SelectedIndex
        Try
            ' If ListBox11 had no selection, -1 is stored and put back after the loop.
            Do Until j = ListBox11.Items.Count
                ListBox11.SelectedIndex = j + 1
                LFnamewriter.WriteLine(ListBox11.SelectedItem)
                j = j + 1
            Loop
        Catch ex As Exception
            LFnamewriter.Close()
            ListBox11.SelectedIndex = LListnotxt
        End Try

        k = -1

        Dim LTposwriter As New System.IO.StreamWriter("D:\channelHD\song prev position\Ltpos.txt")
        Dim LListnotxt3 As Integer
        LListnotxt3 = ListBox12.SelectedIndex
        Try
            Do Until k = ListBox12.Items.Count
                ListBox12.SelectedIndex = k + 1
                LTposwriter.WriteLine(ListBox12.SelectedItem)
                k = k + 1
            Loop
        Catch ex As Exception
            LTposwriter.Close()
            ListBox12.SelectedIndex = LListnotxt3
        End Try

        schedulescreen.Show()
        ' The value 7 is the highest digit any handler sends to schedulescreen.
        schedulescreen.Label50.Text = "7"
        schedulescreen.Timer4.Enabled = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' The Tick event is handled but does nothing, so enabling Timer27 has no effect here.
    ''' </summary>
    Private Sub Timer27_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer27.Tick
    End Sub

    ''' <summary>
    ''' No Handles clause is attached, so this method is not wired to Panel1 by anything in this
    ''' file.
    ''' </summary>
    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    ''' <summary>
    ''' No Handles clause is attached, so this method does not run on a PictureBox1 click through
    ''' this file.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The Timer28 Tick handler is empty; its ticks do nothing.
    ''' </summary>
    Private Sub Timer28_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer28.Tick

    End Sub

    ''' <summary>
    ''' No Handles clause is attached; Button25's clicks are handled by the next method instead.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' End stops the whole application at once. It skips the normal form-closing events and does
    ''' not return to the schedule screen.
    ''' </summary>
    Private Sub Button25_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        End
    End Sub
End Class
