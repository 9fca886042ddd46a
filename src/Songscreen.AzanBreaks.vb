' Saves the state of three list boxes to text files when one of several timers fires or Button18
' is clicked. It then opens BreackScreen with a code and message, opens schedulescreen, ends the
' program, or (Timer19) stays put. Each save walks a list by moving SelectedIndex forward and
' writing the selected item. The walk ends when the index passes the last item and the setter
' throws, and the Catch closes the file and restores the old selection. Other handlers copy
' TextBox1 or list selections into labels and drive a DirectX Video held in one field.
Partial Public Class Songscreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing until Button23 loads a file; Button23 replaces it, and Button21 and Button22 pause
    ''' and stop whatever it holds.
    ''' </summary>
    Dim video As Microsoft.DirectX.AudioVideoPlayback.Video

    ''' <summary>
    ''' Label34 is also written by ListBox40's selection handler, so it shows whichever of the two
    ''' ran last.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Label34.Text = TextBox1.Text
    End Sub

    Private Sub Timer13_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer13.Tick
        ' Lines are appended to ListBox25 without clearing it first. The timer disables itself
        ' here, so each enable loads the file once.
        Timer13.Enabled = False
        ' A missing or locked file throws here, before any line is added to ListBox25.
        Dim objReader As New System.IO.StreamReader("D:\channelHD\film prev position\Llname.txt")

        ' Peek returns -1 only at end of stream, so a file of three lines adds exactly three
        ' items, blank lines included.
        Do While objReader.Peek() > -1
            ListBox25.Items.Add(objReader.ReadLine())
        Loop

        objReader.Close()
        ' The string "0" is converted to Integer 0. If the file had no lines the list is empty,
        ' and this assignment throws.
        ListBox25.SelectedIndex = "0"
    End Sub

    ''' <summary>
    ''' ListBox39 to ListBox43 feed Label35, Label34, Label33, Label32 and Label31 in that order;
    ''' Button15, Button14, Button4, Button16 and Button17 write the same five labels from TextBox1.
    ''' </summary>
    Private Sub ListBox39_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox39.SelectedIndexChanged
        Label35.Text = ListBox39.Text

    End Sub

    Private Sub ListBox40_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox40.SelectedIndexChanged
        Label34.Text = ListBox40.Text

    End Sub

    Private Sub ListBox41_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox41.SelectedIndexChanged
        Label33.Text = ListBox41.Text

    End Sub

    Private Sub ListBox42_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox42.SelectedIndexChanged
        Label32.Text = ListBox42.Text

    End Sub

    Private Sub ListBox43_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox43.SelectedIndexChanged
        Label31.Text = ListBox43.Text

    End Sub

    ''' <summary>
    ''' Fajr break: snapshots the lists to disk, hands over to BreackScreen with code 5 and closes
    ''' this form. Timer15 to Timer18 repeat these steps with codes 6 to 9.
    ''' </summary>
    Private Sub Timer14_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer14.Tick


        ' ListBox12 is emptied and given Label21's text as its only item, so the Ltpos.txt walk
        ' below writes that single line.
        ListBox12.Items.Clear()
        ListBox12.Items.Add(Label21.Text)
        ' The string "0" converts to index 0; the list holds exactly one item, so this selection
        ' succeeds.
        ListBox12.SelectedIndex = "0"

        Dim numb As Integer
        ' Starts one below the first index because each pass selects numb + 1 before writing.
        numb = -1

        ' Opening the writer with only a path truncates Lfileno.txt, so each save replaces the
        ' previous contents rather than adding to them.
        Dim Lfileno As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfileno.txt")

        Dim Stp7 As Integer
        ' The walk below moves the selection, so the current choice is kept here and put back in
        ' the Catch; -1, meaning nothing selected, is restored as well.
        Stp7 = ListBox10.SelectedIndex
        Try

            ' The loop exits through the exception, not this test: with 3 items numb runs -1, 0,
            ' 1, 2 and writes items 0, 1 and 2, then the pass with numb = 2 sets SelectedIndex to
            ' 3, which is out of range and throws. An empty list throws on the first pass and
            ' leaves an empty file.
            Do While numb <> ListBox10.Items.Count
                ' Every assignment raises ListBox10's SelectedIndexChanged, so anything attached
                ' to that event runs once per item written.
                ListBox10.SelectedIndex = numb + 1
                ' WriteLine(Object) writes the item's ToString text as one line.
                Lfileno.WriteLine(ListBox10.SelectedItem)
                numb = numb + 1
            Loop

        Catch ex As Exception
            ' This is the only place the writer is closed, so the buffered lines reach the file
            ' once the walk has thrown and landed here.
            Lfileno.Close()
            ListBox10.SelectedIndex = Stp7


        End Try

        Dim numb1 As Integer
        numb1 = -1
        ' Lfname.txt is rebuilt from ListBox11 by the same select-and-write walk, ending the same
        ' way.
        Dim Lfname As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfname.txt")
        Dim Stp8 As Integer
        Stp8 = ListBox11.SelectedIndex
        Try

            Do While numb1 <> ListBox11.Items.Count
                ListBox11.SelectedIndex = numb1 + 1
                Lfname.WriteLine(ListBox11.SelectedItem)
                numb1 = numb1 + 1
            Loop

        Catch ex As Exception
            Lfname.Close()
            ListBox11.SelectedIndex = Stp8

        End Try

        Dim numb2 As Integer
        numb2 = -1
        Dim Ltpos As New System.IO.StreamWriter("D:\channelHD\song prev position\Ltpos.txt")
        Dim Stp9 As Integer
        ' Always 0 at this point, since ListBox12 was just filled with one item and selected.
        Stp9 = ListBox12.SelectedIndex
        Try

            ' With its one item this writes Label21's text once; the next pass sets index 1 and
            ' throws.
            Do While numb2 <> ListBox12.Items.Count
                ListBox12.SelectedIndex = numb2 + 1
                Ltpos.WriteLine(ListBox12.SelectedItem)
                numb2 = numb2 + 1
            Loop

        Catch ex As Exception
            ' Closing here flushes Ltpos.txt; after this all three files are complete and the form
            ' moves on to the hand-off.
            Ltpos.Close()
            ListBox12.SelectedIndex = Stp9
        End Try


        ' BreackScreen is shown first and then filled in: Label9 gets the code 5, Label7 the
        ' current ListBox2 text, and Label4 the message.
        BreackScreen.Show()
        BreackScreen.Label9.Text = "5"
        BreackScreen.Label7.Text = ListBox2.Text
        BreackScreen.Label4.Text = "Returning after the Azan of Fajr"

        ' Timer4 on BreackScreen is enabled only after its labels hold the new values.
        BreackScreen.Timer4.Enabled = True
        ' This form closes itself last, after the files are written and the hand-off is set up.
        Me.Close()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Label35.Text = TextBox1.Text
    End Sub

    ''' <summary>
    ''' Zuhr break: same save sequence as Timer14, then BreackScreen with code 6.
    ''' </summary>
    Private Sub Timer15_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer15.Tick


        ' Refilling ListBox12 first is what puts Label21's text into Ltpos.txt further down.
        ListBox12.Items.Clear()
        ListBox12.Items.Add(Label21.Text)
        ListBox12.SelectedIndex = "0"

        Dim numb As Integer
        numb = -1

        Dim Lfileno As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfileno.txt")

        Dim Stp7 As Integer
        Stp7 = ListBox10.SelectedIndex
        Try

            ' Ends by the out-of-range throw when SelectedIndex reaches Items.Count, as in
            ' Timer14.
            Do While numb <> ListBox10.Items.Count
                ListBox10.SelectedIndex = numb + 1
                Lfileno.WriteLine(ListBox10.SelectedItem)
                numb = numb + 1
            Loop

        Catch ex As Exception
            ' Closing in the Catch is what completes Lfileno.txt.
            Lfileno.Close()
            ListBox10.SelectedIndex = Stp7


        End Try

        Dim numb1 As Integer
        numb1 = -1
        Dim Lfname As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfname.txt")
        Dim Stp8 As Integer
        Stp8 = ListBox11.SelectedIndex
        Try

            Do While numb1 <> ListBox11.Items.Count
                ListBox11.SelectedIndex = numb1 + 1
                Lfname.WriteLine(ListBox11.SelectedItem)
                numb1 = numb1 + 1
            Loop

        Catch ex As Exception
            Lfname.Close()
            ListBox11.SelectedIndex = Stp8

        End Try

        Dim numb2 As Integer
        numb2 = -1
        Dim Ltpos As New System.IO.StreamWriter("D:\channelHD\song prev position\Ltpos.txt")
        Dim Stp9 As Integer
        Stp9 = ListBox12.SelectedIndex
        Try

            Do While numb2 <> ListBox12.Items.Count
                ListBox12.SelectedIndex = numb2 + 1
                Ltpos.WriteLine(ListBox12.SelectedItem)
                numb2 = numb2 + 1
            Loop

        Catch ex As Exception
            Ltpos.Close()
            ListBox12.SelectedIndex = Stp9
        End Try


        BreackScreen.Show()
        ' 6 pairs with the Zuhr message below, one step after Timer14's 5.
        BreackScreen.Label9.Text = "6"
        BreackScreen.Label7.Text = ListBox2.Text
        BreackScreen.Label4.Text = "Returning after the Azan of Zuhr"

        BreackScreen.Timer4.Enabled = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Asr break: same three-file save, then BreackScreen with code 7.
    ''' </summary>
    Private Sub Timer16_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer16.Tick


        ListBox12.Items.Clear()
        ListBox12.Items.Add(Label21.Text)
        ListBox12.SelectedIndex = "0"

        Dim numb As Integer
        numb = -1

        ' Each save reopens Lfileno.txt from empty, so the file holds only this snapshot.
        Dim Lfileno As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfileno.txt")

        Dim Stp7 As Integer
        Stp7 = ListBox10.SelectedIndex
        Try

            Do While numb <> ListBox10.Items.Count
                ListBox10.SelectedIndex = numb + 1
                Lfileno.WriteLine(ListBox10.SelectedItem)
                numb = numb + 1
            Loop

        Catch ex As Exception
            Lfileno.Close()
            ListBox10.SelectedIndex = Stp7


        End Try

        Dim numb1 As Integer
        numb1 = -1
        Dim Lfname As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfname.txt")
        Dim Stp8 As Integer
        Stp8 = ListBox11.SelectedIndex
        Try

            Do While numb1 <> ListBox11.Items.Count
                ListBox11.SelectedIndex = numb1 + 1
                Lfname.WriteLine(ListBox11.SelectedItem)
                numb1 = numb1 + 1
            Loop

        Catch ex As Exception
            Lfname.Close()
            ListBox11.SelectedIndex = Stp8

        End Try

        Dim numb2 As Integer
        numb2 = -1
        Dim Ltpos As New System.IO.StreamWriter("D:\channelHD\song prev position\Ltpos.txt")
        Dim Stp9 As Integer
        Stp9 = ListBox12.SelectedIndex
        Try

            Do While numb2 <> ListBox12.Items.Count
                ListBox12.SelectedIndex = numb2 + 1
                Ltpos.WriteLine(ListBox12.SelectedItem)
                numb2 = numb2 + 1
            Loop

        Catch ex As Exception
            Ltpos.Close()
            ListBox12.SelectedIndex = Stp9
        End Try


        BreackScreen.Show()
        ' 7 goes with the Asr message on Label4.
        BreackScreen.Label9.Text = "7"
        BreackScreen.Label7.Text = ListBox2.Text
        BreackScreen.Label4.Text = "Returning after the Azan of Asr"

        BreackScreen.Timer4.Enabled = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Maghrib break: identical save, then BreackScreen with code 8.
    ''' </summary>
    Private Sub Timer17_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer17.Tick


        ListBox12.Items.Clear()
        ListBox12.Items.Add(Label21.Text)
        ListBox12.SelectedIndex = "0"

        Dim numb As Integer
        numb = -1

        Dim Lfileno As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfileno.txt")

        Dim Stp7 As Integer
        Stp7 = ListBox10.SelectedIndex
        Try

            ' An exception from WriteLine also lands in the Catch, stopping the walk early with
            ' the lines written so far.
            Do While numb <> ListBox10.Items.Count
                ListBox10.SelectedIndex = numb + 1
                Lfileno.WriteLine(ListBox10.SelectedItem)
                numb = numb + 1
            Loop

        Catch ex As Exception
            Lfileno.Close()
            ListBox10.SelectedIndex = Stp7


        End Try

        Dim numb1 As Integer
        numb1 = -1
        Dim Lfname As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfname.txt")
        Dim Stp8 As Integer
        Stp8 = ListBox11.SelectedIndex
        Try

            Do While numb1 <> ListBox11.Items.Count
                ListBox11.SelectedIndex = numb1 + 1
                Lfname.WriteLine(ListBox11.SelectedItem)
                numb1 = numb1 + 1
            Loop

        Catch ex As Exception
            Lfname.Close()
            ListBox11.SelectedIndex = Stp8

        End Try

        Dim numb2 As Integer
        numb2 = -1
        Dim Ltpos As New System.IO.StreamWriter("D:\channelHD\song prev position\Ltpos.txt")
        Dim Stp9 As Integer
        Stp9 = ListBox12.SelectedIndex
        Try

            Do While numb2 <> ListBox12.Items.Count
                ListBox12.SelectedIndex = numb2 + 1
                Ltpos.WriteLine(ListBox12.SelectedItem)
                numb2 = numb2 + 1
            Loop

        Catch ex As Exception
            Ltpos.Close()
            ListBox12.SelectedIndex = Stp9
        End Try


        BreackScreen.Show()
        ' 8 goes with the Maghrib message on Label4.
        BreackScreen.Label9.Text = "8"
        BreackScreen.Label7.Text = ListBox2.Text
        BreackScreen.Label4.Text = "Returning after the Azan of Maghrib"

        BreackScreen.Timer4.Enabled = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Isha break: identical save, then BreackScreen with code 9.
    ''' </summary>
    Private Sub Timer18_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer18.Tick


        ListBox12.Items.Clear()
        ListBox12.Items.Add(Label21.Text)
        ListBox12.SelectedIndex = "0"

        Dim numb As Integer
        numb = -1

        Dim Lfileno As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfileno.txt")

        Dim Stp7 As Integer
        Stp7 = ListBox10.SelectedIndex
        Try

            Do While numb <> ListBox10.Items.Count
                ListBox10.SelectedIndex = numb + 1
                Lfileno.WriteLine(ListBox10.SelectedItem)
                numb = numb + 1
            Loop

        Catch ex As Exception
            Lfileno.Close()
            ListBox10.SelectedIndex = Stp7


        End Try

        Dim numb1 As Integer
        numb1 = -1
        Dim Lfname As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfname.txt")
        Dim Stp8 As Integer
        Stp8 = ListBox11.SelectedIndex
        Try

            ' If ListBox11 is empty, the first pass throws at once and Lfname.txt is left empty.
            Do While numb1 <> ListBox11.Items.Count
                ListBox11.SelectedIndex = numb1 + 1
                Lfname.WriteLine(ListBox11.SelectedItem)
                numb1 = numb1 + 1
            Loop

        Catch ex As Exception
            Lfname.Close()
            ListBox11.SelectedIndex = Stp8

        End Try

        Dim numb2 As Integer
        numb2 = -1
        Dim Ltpos As New System.IO.StreamWriter("D:\channelHD\song prev position\Ltpos.txt")
        Dim Stp9 As Integer
        Stp9 = ListBox12.SelectedIndex
        Try

            Do While numb2 <> ListBox12.Items.Count
                ListBox12.SelectedIndex = numb2 + 1
                Ltpos.WriteLine(ListBox12.SelectedItem)
                numb2 = numb2 + 1
            Loop

        Catch ex As Exception
            Ltpos.Close()
            ListBox12.SelectedIndex = Stp9
        End Try


        BreackScreen.Show()
        ' 9 pairs with the Isha message; it is the highest code these handlers send to
        ' BreackScreen.
        BreackScreen.Label9.Text = "9"
        BreackScreen.Label7.Text = ListBox2.Text
        BreackScreen.Label4.Text = "Returning after the Azan of Isha"

        BreackScreen.Timer4.Enabled = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Label33 is shared with ListBox41's selection handler.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Label33.Text = TextBox1.Text

    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Label32.Text = TextBox1.Text
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Label31.Text = TextBox1.Text
    End Sub

    Private Sub Timer19_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Saves the same three files as the break timers, then the End statement stops the whole
    ''' application immediately instead of showing another form.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click


        ListBox12.Items.Clear()
        ListBox12.Items.Add(Label21.Text)
        ListBox12.SelectedIndex = "0"

        Dim numb As Integer
        numb = -1

        Dim Lfileno As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfileno.txt")

        Dim Stp7 As Integer
        Stp7 = ListBox10.SelectedIndex
        Try

            Do While numb <> ListBox10.Items.Count
                ListBox10.SelectedIndex = numb + 1
                Lfileno.WriteLine(ListBox10.SelectedItem)
                numb = numb + 1
            Loop

        Catch ex As Exception
            Lfileno.Close()
            ListBox10.SelectedIndex = Stp7


        End Try

        Dim numb1 As Integer
        numb1 = -1
        Dim Lfname As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfname.txt")
        Dim Stp8 As Integer
        Stp8 = ListBox11.SelectedIndex
        Try

            Do While numb1 <> ListBox11.Items.Count
                ListBox11.SelectedIndex = numb1 + 1
                Lfname.WriteLine(ListBox11.SelectedItem)
                numb1 = numb1 + 1
            Loop

        Catch ex As Exception
            Lfname.Close()
            ListBox11.SelectedIndex = Stp8

        End Try

        Dim numb2 As Integer
        numb2 = -1
        Dim Ltpos As New System.IO.StreamWriter("D:\channelHD\song prev position\Ltpos.txt")
        Dim Stp9 As Integer
        Stp9 = ListBox12.SelectedIndex
        Try

            Do While numb2 <> ListBox12.Items.Count
                ListBox12.SelectedIndex = numb2 + 1
                Ltpos.WriteLine(ListBox12.SelectedItem)
                numb2 = numb2 + 1
            Loop

        Catch ex As Exception
            ' Ltpos is closed here before End runs, so all three files are flushed to disk before
            ' the program stops.
            Ltpos.Close()
            ListBox12.SelectedIndex = Stp9
        End Try


        End

    End Sub

    ''' <summary>
    ''' Same three-file save with no hand-off: Timer19 is not disabled and the form stays open, so
    ''' while the timer runs each tick rewrites the files with the current lists.
    ''' </summary>
    Private Sub Timer19_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer19.Tick



        ListBox12.Items.Clear()
        ListBox12.Items.Add(Label21.Text)
        ListBox12.SelectedIndex = "0"

        Dim numb As Integer
        numb = -1

        Dim Lfileno As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfileno.txt")

        Dim Stp7 As Integer
        Stp7 = ListBox10.SelectedIndex
        Try

            Do While numb <> ListBox10.Items.Count
                ListBox10.SelectedIndex = numb + 1
                Lfileno.WriteLine(ListBox10.SelectedItem)
                numb = numb + 1
            Loop

        Catch ex As Exception
            Lfileno.Close()
            ListBox10.SelectedIndex = Stp7


        End Try

        Dim numb1 As Integer
        numb1 = -1
        Dim Lfname As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfname.txt")
        Dim Stp8 As Integer
        Stp8 = ListBox11.SelectedIndex
        Try

            Do While numb1 <> ListBox11.Items.Count
                ListBox11.SelectedIndex = numb1 + 1
                Lfname.WriteLine(ListBox11.SelectedItem)
                numb1 = numb1 + 1
            Loop

        Catch ex As Exception
            Lfname.Close()
            ListBox11.SelectedIndex = Stp8

        End Try

        Dim numb2 As Integer
        numb2 = -1
        Dim Ltpos As New System.IO.StreamWriter("D:\channelHD\song prev position\Ltpos.txt")
        Dim Stp9 As Integer
        Stp9 = ListBox12.SelectedIndex
        Try

            Do While numb2 <> ListBox12.Items.Count
                ListBox12.SelectedIndex = numb2 + 1
                Ltpos.WriteLine(ListBox12.SelectedItem)
                numb2 = numb2 + 1
            Loop

        Catch ex As Exception
            Ltpos.Close()
            ListBox12.SelectedIndex = Stp9
        End Try

    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' Copies the text of the current selection in ListBox1 on the crawl1 form into Label13.
        Label13.Text = crawl1.ListBox1.Text

    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click

    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The empty Catch discards any error, including the one raised while video is still Nothing
    ''' before a file is loaded, so the click then has no effect.
    ''' </summary>
    Private Sub Button21_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Try

            video.Pause()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub video1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' As with Button21, failures are ignored; Stop goes to whichever Video Button23 loaded last.
    ''' </summary>
    Private Sub Button22_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Try

            video.Stop()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button23_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        ' FileName is read only when a file was chosen.
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        With OpenFileDialog1
            TextBox2.Text = .FileName
            ' The previous Video is disposed before its replacement is created; on the first load
            ' video is Nothing and this step is skipped.
            If video IsNot Nothing Then video.Dispose()
            ' The path comes from TextBox2, just set from the dialog; nothing here starts
            ' playback, and no Try surrounds FromFile, so its failures leave this handler.
            video = Microsoft.DirectX.AudioVideoPlayback.Video.FromFile(TextBox2.Text)
        End With
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click

    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click

    End Sub

    Private Sub Timer20_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Same save as the break timers, but it opens schedulescreen instead of BreackScreen and then
    ''' closes this form.
    ''' </summary>
    Private Sub Timer20_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer20.Tick

        ListBox12.Items.Clear()
        ListBox12.Items.Add(Label21.Text)
        ListBox12.SelectedIndex = "0"

        Dim numb As Integer
        numb = -1

        ' Truncates Lfileno.txt like every other save in this form.
        Dim Lfileno As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfileno.txt")

        Dim Stp7 As Integer
        Stp7 = ListBox10.SelectedIndex
        Try

            Do While numb <> ListBox10.Items.Count
                ListBox10.SelectedIndex = numb + 1
                Lfileno.WriteLine(ListBox10.SelectedItem)
                numb = numb + 1
            Loop

        Catch ex As Exception
            Lfileno.Close()
            ListBox10.SelectedIndex = Stp7


        End Try

        Dim numb1 As Integer
        numb1 = -1
        Dim Lfname As New System.IO.StreamWriter("D:\channelHD\song prev position\Lfname.txt")
        Dim Stp8 As Integer
        Stp8 = ListBox11.SelectedIndex
        Try

            Do While numb1 <> ListBox11.Items.Count
                ListBox11.SelectedIndex = numb1 + 1
                Lfname.WriteLine(ListBox11.SelectedItem)
                numb1 = numb1 + 1
            Loop

        Catch ex As Exception
            Lfname.Close()
            ListBox11.SelectedIndex = Stp8

        End Try

        Dim numb2 As Integer
        numb2 = -1
        Dim Ltpos As New System.IO.StreamWriter("D:\channelHD\song prev position\Ltpos.txt")
        Dim Stp9 As Integer
        Stp9 = ListBox12.SelectedIndex
        Try

            Do While numb2 <> ListBox12.Items.Count
                ListBox12.SelectedIndex = numb2 + 1
                Ltpos.WriteLine(ListBox12.SelectedItem)
                numb2 = numb2 + 1
            Loop

        Catch ex As Exception
            Ltpos.Close()
            ListBox12.SelectedIndex = Stp9
        End Try

        ' schedulescreen is shown, then Label50 is set to 1 and its Timer4 started, following the
        ' same order as the BreackScreen hand-off.
        schedulescreen.Show()

        schedulescreen.Label50.Text = "1"
        schedulescreen.Timer4.Enabled = True

        ' Closing comes after the hand-off, as in the break timers.
        Me.Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

    Private Sub Panel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub
End Class
