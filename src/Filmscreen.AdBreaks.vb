' Saves this form's playback lists to four text files and then passes control to another form.
' Button5 does this when its two labels match and then shows Advertisescreen. Four timer ticks do
' it and then show BreackScreen. Before saving, ListBox6 is reset to hold only Label21's text, and
' the files are then rewritten from ListBox3, ListBox4, ListBox5 and ListBox6 in that order. Each
' timer path then closes Titleband and this form, and gives BreackScreen a number from 1 to 4 plus
' the ListBox5 selection. The last three buttons each copy TextBox1's text into one label.
Imports System.IO
Imports System.Management
Imports System.Data.OleDb


Partial Public Class Filmscreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses in this partial class attach handlers to these two timers.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Proceeds only when Label26 and Label27 show the same text: the string comparison yields a
    ''' Boolean, which is then compared with True, so this is a plain equality test. Otherwise the
    ''' click does nothing.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If Label26.Text = Label27.Text = True Then
            ' ListBox6 is rebuilt to hold only Label21's text, so the file written from it later
            ' gets exactly one line.
            ListBox6.Items.Clear()
            ListBox6.Items.Add(Label21.Text)
            ' The string "0" is converted implicitly to index 0, which selects the single item
            ' just added.
            ListBox6.SelectedIndex = "0"

            Dim i As Integer = -1
            ' A StreamWriter opened this way replaces any existing file rather than appending, so
            ' each save starts the file afresh.
            Dim my_file As StreamWriter = New StreamWriter("D:\channelHD\film prev position\Llname.txt")
            ' The current selection is remembered because the loop below moves the selection
            ' through every item.
            Dim i3 As Integer = ListBox3.SelectedIndex
            ' The loop has no normal exit. After the last item is written, the next index equals
            ' Items.Count, assigning it throws, and the Catch closes the writer and restores the
            ' selection. With three items, indexes 0, 1 and 2 are written and setting 3 ends the
            ' loop. With no items, setting index 0 throws at once and leaves an empty file.
            Try
                Do Until i = ListBox3.Items.Count
                    ListBox3.SelectedIndex = i + 1
                    my_file.WriteLine(ListBox3.SelectedItem)
                    i = i + 1

                Loop
            Catch ex As Exception
                ' The writer is closed only here, and closing flushes the buffered lines to disk.
                my_file.Close()
                ListBox3.SelectedIndex = i3
            End Try
            Dim i1 As Integer = -1
            ' Same write-until-throw pattern, applied to ListBox4's items.
            Dim my_file1 As StreamWriter = New StreamWriter("D:\channelHD\film prev position\Lfileno.txt")
            Dim i4 As Integer = ListBox4.SelectedIndex
            Try
                Do Until i1 = ListBox4.Items.Count
                    ListBox4.SelectedIndex = i1 + 1
                    my_file1.WriteLine(ListBox4.SelectedItem)
                    i1 = i1 + 1
                Loop
            Catch ex As Exception
                my_file1.Close()
                ListBox4.SelectedIndex = i4
            End Try

            Dim i2 As Integer = -1
            ' Same pattern again for ListBox5, whose restored selection is read by the timer
            ' handlers after saving.
            Dim my_file2 As StreamWriter = New StreamWriter("D:\channelHD\film prev position\Lfname.txt")
            Dim i5 As Integer = ListBox5.SelectedIndex
            Try
                Do Until i2 = ListBox5.Items.Count
                    ListBox5.SelectedIndex = i2 + 1
                    my_file2.WriteLine(ListBox5.SelectedItem)
                    i2 = i2 + 1

                Loop
            Catch ex As Exception
                my_file2.Close()
                ListBox5.SelectedIndex = i5
            End Try

            Dim i10 As Integer = -1
            ' ListBox6 was just reduced to Label21's text, so this file receives that one value.
            Dim my_file10 As StreamWriter = New StreamWriter("D:\channelHD\film prev position\Ltpos.txt")
            Dim i6 As Integer = ListBox6.SelectedIndex
            Try
                Do Until i10 = ListBox6.Items.Count
                    ListBox6.SelectedIndex = i10 + 1
                    my_file10.WriteLine(ListBox6.SelectedItem)
                    i10 = i10 + 1

                Loop
            Catch ex As Exception
                my_file10.Close()
                ListBox6.SelectedIndex = i6
            End Try

            ' Reached only after all four Catch blocks have closed their writers, so the files are
            ' complete before Advertisescreen is shown and its Timer1 started.
            Advertisescreen.Show()
            Advertisescreen.Label55.Text = "1"
            Advertisescreen.Timer1.Enabled = True
            ' Timer5 is stopped, but unlike the timer paths this one leaves the current form open.
            Timer5.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Timer8, Timer9, Timer10 and Timer11 run the same save-and-switch sequence and differ only in
    ''' the text put into BreackScreen.Label9: "1" here, then "2", "3" and "4".
    ''' </summary>
    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        ' Titleband is closed before the save; the rest of this handler does not use it.
        Titleband.Close()
        ListBox6.Items.Clear()
        ListBox6.Items.Add(Label21.Text)
        ' As in Button5, the string "0" selects ListBox6's only item.
        ListBox6.SelectedIndex = "0"

        Dim i As Integer = -1
        Dim my_file As StreamWriter = New StreamWriter("D:\channelHD\film prev position\Llname.txt")
        Dim i3 As Integer = ListBox3.SelectedIndex
        Try
            ' Ends only when the selection assignment throws, exactly as in Button5_Click; the
            ' Catch is the only place the writer is closed.
            Do Until i = ListBox3.Items.Count
                ListBox3.SelectedIndex = i + 1
                my_file.WriteLine(ListBox3.SelectedItem)
                i = i + 1

            Loop
        Catch ex As Exception
            my_file.Close()
            ListBox3.SelectedIndex = i3
        End Try
        Dim i1 As Integer = -1
        Dim my_file1 As StreamWriter = New StreamWriter("D:\channelHD\film prev position\Lfileno.txt")
        Dim i4 As Integer = ListBox4.SelectedIndex
        Try
            Do Until i1 = ListBox4.Items.Count
                ListBox4.SelectedIndex = i1 + 1
                my_file1.WriteLine(ListBox4.SelectedItem)
                i1 = i1 + 1
            Loop
        Catch ex As Exception
            my_file1.Close()
            ListBox4.SelectedIndex = i4
        End Try

        Dim i2 As Integer = -1
        Dim my_file2 As StreamWriter = New StreamWriter("D:\channelHD\film prev position\Lfname.txt")
        Dim i5 As Integer = ListBox5.SelectedIndex
        Try
            Do Until i2 = ListBox5.Items.Count
                ListBox5.SelectedIndex = i2 + 1
                my_file2.WriteLine(ListBox5.SelectedItem)
                i2 = i2 + 1

            Loop
        Catch ex As Exception
            my_file2.Close()
            ListBox5.SelectedIndex = i5
        End Try

        Dim i10 As Integer = -1
        Dim my_file10 As StreamWriter = New StreamWriter("D:\channelHD\film prev position\Ltpos.txt")
        Dim i6 As Integer = ListBox6.SelectedIndex
        Try
            ' This file receives the single Label21 value placed in ListBox6 at the start of the
            ' handler.
            Do Until i10 = ListBox6.Items.Count
                ListBox6.SelectedIndex = i10 + 1
                my_file10.WriteLine(ListBox6.SelectedItem)
                i10 = i10 + 1

            Loop
        Catch ex As Exception
            my_file10.Close()
            ListBox6.SelectedIndex = i6
        End Try

        BreackScreen.Show()
        BreackScreen.Label9.Text = "1"
        ' This reads ListBox5.Text after the Catch has restored the selection kept in i5, so it
        ' gets the item that was selected before saving. Without that restore, the selection would
        ' still be on the last item, where the loop left it. If nothing was selected, i5 is -1 and
        ' Text is empty.
        BreackScreen.Label7.Text = ListBox5.Text
        BreackScreen.Timer2.Enabled = True
        ' This form closes last, after BreackScreen has received its values and its Timer2 is
        ' running.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same sequence as Timer8_Tick, passing "2" to BreackScreen.Label9.
    ''' </summary>
    Private Sub Timer9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer9.Tick
        Titleband.Close()
        ListBox6.Items.Clear()
        ListBox6.Items.Add(Label21.Text)
        ListBox6.SelectedIndex = "0"

        Dim i As Integer = -1
        Dim my_file As StreamWriter = New StreamWriter("D:\channelHD\film prev position\Llname.txt")
        Dim i3 As Integer = ListBox3.SelectedIndex
        Try
            Do Until i = ListBox3.Items.Count
                ListBox3.SelectedIndex = i + 1
                my_file.WriteLine(ListBox3.SelectedItem)
                i = i + 1

            Loop
        Catch ex As Exception
            my_file.Close()
            ListBox3.SelectedIndex = i3
        End Try
        Dim i1 As Integer = -1
        Dim my_file1 As StreamWriter = New StreamWriter("D:\channelHD\film prev position\Lfileno.txt")
        Dim i4 As Integer = ListBox4.SelectedIndex
        Try
            Do Until i1 = ListBox4.Items.Count
                ListBox4.SelectedIndex = i1 + 1
                my_file1.WriteLine(ListBox4.SelectedItem)
                i1 = i1 + 1
            Loop
        Catch ex As Exception
            my_file1.Close()
            ListBox4.SelectedIndex = i4
        End Try

        Dim i2 As Integer = -1
        Dim my_file2 As StreamWriter = New StreamWriter("D:\channelHD\film prev position\Lfname.txt")
        Dim i5 As Integer = ListBox5.SelectedIndex
        Try
            Do Until i2 = ListBox5.Items.Count
                ListBox5.SelectedIndex = i2 + 1
                my_file2.WriteLine(ListBox5.SelectedItem)
                i2 = i2 + 1

            Loop
        Catch ex As Exception
            my_file2.Close()
            ListBox5.SelectedIndex = i5
        End Try

        Dim i10 As Integer = -1
        Dim my_file10 As StreamWriter = New StreamWriter("D:\channelHD\film prev position\Ltpos.txt")
        Dim i6 As Integer = ListBox6.SelectedIndex
        Try
            Do Until i10 = ListBox6.Items.Count
                ListBox6.SelectedIndex = i10 + 1
                my_file10.WriteLine(ListBox6.SelectedItem)
                i10 = i10 + 1

            Loop
        Catch ex As Exception
            my_file10.Close()
            ListBox6.SelectedIndex = i6
        End Try

        BreackScreen.Show()
        BreackScreen.Label9.Text = "2"
        ' Depends on the selection restore in the ListBox5 Catch above, as in Timer8_Tick.
        BreackScreen.Label7.Text = ListBox5.Text
        BreackScreen.Timer2.Enabled = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same sequence as Timer8_Tick, passing "3" to BreackScreen.Label9.
    ''' </summary>
    Private Sub Timer10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer10.Tick
        Titleband.Close()
        ListBox6.Items.Clear()
        ListBox6.Items.Add(Label21.Text)
        ListBox6.SelectedIndex = "0"

        Dim i As Integer = -1
        Dim my_file As StreamWriter = New StreamWriter("D:\channelHD\film prev position\Llname.txt")
        Dim i3 As Integer = ListBox3.SelectedIndex
        Try
            Do Until i = ListBox3.Items.Count
                ListBox3.SelectedIndex = i + 1
                my_file.WriteLine(ListBox3.SelectedItem)
                i = i + 1

            Loop
        Catch ex As Exception
            my_file.Close()
            ListBox3.SelectedIndex = i3
        End Try
        Dim i1 As Integer = -1
        Dim my_file1 As StreamWriter = New StreamWriter("D:\channelHD\film prev position\Lfileno.txt")
        Dim i4 As Integer = ListBox4.SelectedIndex
        Try
            Do Until i1 = ListBox4.Items.Count
                ListBox4.SelectedIndex = i1 + 1
                my_file1.WriteLine(ListBox4.SelectedItem)
                i1 = i1 + 1
            Loop
        Catch ex As Exception
            my_file1.Close()
            ListBox4.SelectedIndex = i4
        End Try

        Dim i2 As Integer = -1
        Dim my_file2 As StreamWriter = New StreamWriter("D:\channelHD\film prev position\Lfname.txt")
        Dim i5 As Integer = ListBox5.SelectedIndex
        Try
            Do Until i2 = ListBox5.Items.Count
                ListBox5.SelectedIndex = i2 + 1
                my_file2.WriteLine(ListBox5.SelectedItem)
                i2 = i2 + 1

            Loop
        Catch ex As Exception
            my_file2.Close()
            ListBox5.SelectedIndex = i5
        End Try

        Dim i10 As Integer = -1
        Dim my_file10 As StreamWriter = New StreamWriter("D:\channelHD\film prev position\Ltpos.txt")
        Dim i6 As Integer = ListBox6.SelectedIndex
        Try
            Do Until i10 = ListBox6.Items.Count
                ListBox6.SelectedIndex = i10 + 1
                my_file10.WriteLine(ListBox6.SelectedItem)
                i10 = i10 + 1

            Loop
        Catch ex As Exception
            my_file10.Close()
            ListBox6.SelectedIndex = i6
        End Try

        BreackScreen.Show()
        BreackScreen.Label9.Text = "3"
        ' The restored ListBox5 selection is forwarded here as well.
        BreackScreen.Label7.Text = ListBox5.Text
        BreackScreen.Timer2.Enabled = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same sequence as Timer8_Tick, passing "4" to BreackScreen.Label9.
    ''' </summary>
    Private Sub Timer11_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer11.Tick
        Titleband.Close()
        ListBox6.Items.Clear()
        ListBox6.Items.Add(Label21.Text)
        ListBox6.SelectedIndex = "0"

        Dim i As Integer = -1
        Dim my_file As StreamWriter = New StreamWriter("D:\channelHD\film prev position\Llname.txt")
        Dim i3 As Integer = ListBox3.SelectedIndex
        Try
            Do Until i = ListBox3.Items.Count
                ListBox3.SelectedIndex = i + 1
                my_file.WriteLine(ListBox3.SelectedItem)
                i = i + 1

            Loop
        Catch ex As Exception
            my_file.Close()
            ListBox3.SelectedIndex = i3
        End Try
        Dim i1 As Integer = -1
        Dim my_file1 As StreamWriter = New StreamWriter("D:\channelHD\film prev position\Lfileno.txt")
        Dim i4 As Integer = ListBox4.SelectedIndex
        Try
            Do Until i1 = ListBox4.Items.Count
                ListBox4.SelectedIndex = i1 + 1
                my_file1.WriteLine(ListBox4.SelectedItem)
                i1 = i1 + 1
            Loop
        Catch ex As Exception
            my_file1.Close()
            ListBox4.SelectedIndex = i4
        End Try

        Dim i2 As Integer = -1
        Dim my_file2 As StreamWriter = New StreamWriter("D:\channelHD\film prev position\Lfname.txt")
        Dim i5 As Integer = ListBox5.SelectedIndex
        Try
            Do Until i2 = ListBox5.Items.Count
                ListBox5.SelectedIndex = i2 + 1
                my_file2.WriteLine(ListBox5.SelectedItem)
                i2 = i2 + 1

            Loop
        Catch ex As Exception
            my_file2.Close()
            ListBox5.SelectedIndex = i5
        End Try

        Dim i10 As Integer = -1
        Dim my_file10 As StreamWriter = New StreamWriter("D:\channelHD\film prev position\Ltpos.txt")
        Dim i6 As Integer = ListBox6.SelectedIndex
        Try
            Do Until i10 = ListBox6.Items.Count
                ListBox6.SelectedIndex = i10 + 1
                my_file10.WriteLine(ListBox6.SelectedItem)
                i10 = i10 + 1

            Loop
        Catch ex As Exception
            my_file10.Close()
            ListBox6.SelectedIndex = i6
        End Try

        BreackScreen.Show()
        BreackScreen.Label9.Text = "4"
        ' As in the other three timer handlers, the value read here is the ListBox5 selection from
        ' before the save.
        BreackScreen.Label7.Text = ListBox5.Text
        BreackScreen.Timer2.Enabled = True
        Me.Close()
    End Sub

    Private Sub ListBox23_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox23.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Button6, Button7 and Button8 copy the same TextBox1 text into Label28, Label29 and Label30
    ''' respectively. Each button overwrites only its own label, and an empty text box blanks that
    ''' label.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Label28.Text = TextBox1.Text
    End Sub

    ''' <summary>
    ''' Only Label29 changes on this click; the other two labels keep their earlier values.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Label29.Text = TextBox1.Text
    End Sub

    ''' <summary>
    ''' Only Label30 changes on this click; TextBox1 itself is left as it is.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Label30.Text = TextBox1.Text
    End Sub

End Class
