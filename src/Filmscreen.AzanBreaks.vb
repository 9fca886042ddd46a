' Saves the contents of four list boxes to text files, then passes control from this form to
' another screen. Timer13 to Timer19 each run the same save. ListBox6 is reset to hold only
' Label21's text. ListBox3, ListBox4, ListBox5 and ListBox6 are then walked by selection and
' written one item per line to Llname.txt, Lfileno.txt, Lfname.txt and Ltpos.txt. After saving,
' Timer13 opens Songscreen, Timer14 to Timer18 open BreackScreen with a number, the ListBox5 text
' and a message naming the next Azan, and Timer19 only saves. The other handlers copy text from
' list selections or TextBox2 into labels.
Imports System.IO
Partial Public Class Filmscreen
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Timer7 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Label31 to Label35 are each written by a ListBox selection handler and by a button handler,
    ''' so whichever of the two fires last decides the text shown.
    ''' </summary>
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox2 is the one input for Button9 to Button14, and each button copies its text into a
    ''' different label.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Saves the list state, then hands over to Songscreen. It closes Titleband, shows Songscreen,
    ''' starts its Timer7 and Timer13, and then stops and closes this form.
    ''' </summary>
    Private Sub Timer13_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer13.Tick

        'Memory Position

        Dim i4 As Integer

        ' ListBox6 is rebuilt with a single item, so Ltpos.txt gets exactly one line: the current
        ' Label21 text.
        ListBox6.Items.Clear()
        ListBox6.Items.Add(Label21.Text)
        ' Visual Basic implicitly converts the string "0" to the integer index 0. Selecting it
        ' makes SelectedItem the Label21 text.
        ListBox6.SelectedIndex = "0"
        ' The counter starts at -1 because the loop selects i4 + 1 before writing, so the first
        ' row written is index 0.
        i4 = -1
        ' The StreamWriter constructor creates or overwrites Llname.txt, so each save replaces the
        ' previous contents instead of appending.
        Dim listItems1 As New StreamWriter("D:\channelHD\film prev position\Llname.txt")
        Dim selind As Integer
        ' The user's selection is kept here because the loop moves the selection through every row
        ' and must put it back afterwards.
        selind = ListBox3.SelectedIndex
        Try

            ' This loop only ever leaves through the Catch. When i4 reaches Count - 1 the test
            ' still passes, and setting SelectedIndex to Count throws ArgumentOutOfRangeException.
            ' With 3 items, rows 0, 1 and 2 are written and index 3 throws. With no items,
            ' selecting index 0 throws at once and the file stays empty.
            Do While Not i4 = ListBox3.Items.Count
                ListBox3.SelectedIndex = i4 + 1
                listItems1.WriteLine(ListBox3.SelectedItem)
                i4 = i4 + 1
            Loop
        Catch ex As Exception
            ' Closing the writer here is what flushes the buffered lines to the file. Restoring
            ' selind then puts the selection back; a saved -1 clears the selection.
            listItems1.Close()
            ListBox3.SelectedIndex = selind
        End Try

        Dim i1 As Integer

        i1 = -1
        ' ListBox4 goes through the same select-write-throw sequence into Lfileno.txt, with its
        ' selection kept in selind1 and restored in the Catch.
        Dim listItems As New StreamWriter("D:\channelHD\film prev position\Lfileno.txt")
        Dim selind1 As Integer
        selind1 = ListBox4.SelectedIndex
        Try

            Do While Not i1 = ListBox4.Items.Count
                ListBox4.SelectedIndex = i1 + 1
                listItems.WriteLine(ListBox4.SelectedItem)
                i1 = i1 + 1
            Loop
        Catch ex As Exception
            listItems.Close()
            ListBox4.SelectedIndex = selind1
        End Try

        Dim i2 As Integer

        i2 = -1
        ' ListBox5 is written to Lfname.txt. Its selection is restored before any later code reads
        ' ListBox5.Text.
        Dim listItems2 As New StreamWriter("D:\channelHD\film prev position\Lfname.txt")
        Dim selind2 As Integer
        selind2 = ListBox5.SelectedIndex
        Try

            Do While Not i2 = ListBox5.Items.Count
                ListBox5.SelectedIndex = i2 + 1
                listItems2.WriteLine(ListBox5.SelectedItem)
                i2 = i2 + 1
            Loop
        Catch ex As Exception
            listItems2.Close()
            ListBox5.SelectedIndex = selind2
        End Try

        Dim i3 As Integer

        i3 = -1
        ' Ltpos.txt receives the single Label21 row. selind3 is 0 from the selection made above,
        ' so the restore leaves that row selected.
        Dim listItems3 As New StreamWriter("D:\channelHD\film prev position\Ltpos.txt")
        Dim selind3 As Integer
        selind3 = ListBox6.SelectedIndex
        Try

            Do While Not i3 = ListBox6.Items.Count
                ListBox6.SelectedIndex = i3 + 1
                listItems3.WriteLine(ListBox6.SelectedItem)
                i3 = i3 + 1
            Loop
        Catch ex As Exception
            listItems3.Close()
            ListBox6.SelectedIndex = selind3
        End Try




        ' The handover runs only after all four writers have been closed by their Catch blocks.
        ' Titleband is closed before Songscreen is shown.
        Titleband.Close()
        Songscreen.Show()
        ' Songscreen's timers are started first. This form's Timer13 is then disabled, so a
        ' further tick cannot repeat the save and handover while the form closes.
        Songscreen.Timer7.Enabled = True
        Songscreen.Timer13.Enabled = True
        Timer13.Enabled = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Mirrors the chosen item of ListBox39 into Label35. ListBox40 to ListBox43 below do the same
    ''' for Label34 down to Label31, in reverse order.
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
    ''' Runs the same four-file save as Timer13_Tick, then opens BreackScreen for the break before
    ''' Fajr instead of Songscreen.
    ''' </summary>
    Private Sub Timer14_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer14.Tick
        'Memory Position

        Dim i4 As Integer

        ' ListBox6 is reset again to the Label21 text alone, so the position file always holds the
        ' value at the moment of this tick.
        ListBox6.Items.Clear()
        ListBox6.Items.Add(Label21.Text)
        ListBox6.SelectedIndex = "0"
        i4 = -1
        Dim listItems1 As New StreamWriter("D:\channelHD\film prev position\Llname.txt")
        Dim selind As Integer
        selind = ListBox3.SelectedIndex
        Try

            ' As in Timer13_Tick, this loop ends when selecting index Count throws. The Catch
            ' closes Llname.txt and restores ListBox3's selection.
            Do While Not i4 = ListBox3.Items.Count
                ListBox3.SelectedIndex = i4 + 1
                listItems1.WriteLine(ListBox3.SelectedItem)
                i4 = i4 + 1
            Loop
        Catch ex As Exception
            listItems1.Close()
            ListBox3.SelectedIndex = selind
        End Try

        Dim i1 As Integer

        i1 = -1
        Dim listItems As New StreamWriter("D:\channelHD\film prev position\Lfileno.txt")
        Dim selind1 As Integer
        selind1 = ListBox4.SelectedIndex
        Try

            Do While Not i1 = ListBox4.Items.Count
                ListBox4.SelectedIndex = i1 + 1
                listItems.WriteLine(ListBox4.SelectedItem)
                i1 = i1 + 1
            Loop
        Catch ex As Exception
            listItems.Close()
            ListBox4.SelectedIndex = selind1
        End Try

        Dim i2 As Integer

        i2 = -1
        ' Lfname.txt is written from ListBox5 here, and the restore in the Catch matters below:
        ' Label7 reads ListBox5.Text only after the selection is back.
        Dim listItems2 As New StreamWriter("D:\channelHD\film prev position\Lfname.txt")
        Dim selind2 As Integer
        selind2 = ListBox5.SelectedIndex
        Try

            Do While Not i2 = ListBox5.Items.Count
                ListBox5.SelectedIndex = i2 + 1
                listItems2.WriteLine(ListBox5.SelectedItem)
                i2 = i2 + 1
            Loop
        Catch ex As Exception
            listItems2.Close()
            ListBox5.SelectedIndex = selind2
        End Try

        Dim i3 As Integer

        i3 = -1
        Dim listItems3 As New StreamWriter("D:\channelHD\film prev position\Ltpos.txt")
        Dim selind3 As Integer
        selind3 = ListBox6.SelectedIndex
        Try

            Do While Not i3 = ListBox6.Items.Count
                ListBox6.SelectedIndex = i3 + 1
                listItems3.WriteLine(ListBox6.SelectedItem)
                i3 = i3 + 1
            Loop
        Catch ex As Exception
            listItems3.Close()
            ListBox6.SelectedIndex = selind3
        End Try

        ' BreackScreen is shown first and its labels are filled after, all within this one
        ' handler.
        BreackScreen.Show()
        ' Label9 gets "5" here. The Zuhr, Asr, Maghrib and Isha handlers pass "6", "7", "8" and
        ' "9", so each break sends a distinct number.
        BreackScreen.Label9.Text = "5"
        ' After the restore from selind2 this is the item that was selected before the save. If
        ' nothing was selected, no item's text is passed.
        BreackScreen.Label7.Text = ListBox5.Text
        BreackScreen.Label4.Text = "I'll be back after Azan of Fajr"
        ' BreackScreen's Timer2 is enabled last, after all three labels have their values.
        BreackScreen.Timer2.Enabled = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Zuhr variant. It closes Titleband before saving, runs the same four-file save, and opens
    ''' BreackScreen with "6".
    ''' </summary>
    Private Sub Timer15_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer15.Tick
        Titleband.Close()
        'Memory Position

        Dim i4 As Integer

        ' The position list is rebuilt to the single Label21 entry before any file is written.
        ListBox6.Items.Clear()
        ListBox6.Items.Add(Label21.Text)
        ListBox6.SelectedIndex = "0"
        i4 = -1
        Dim listItems1 As New StreamWriter("D:\channelHD\film prev position\Llname.txt")
        Dim selind As Integer
        selind = ListBox3.SelectedIndex
        Try

            ' Writes every ListBox3 row and leaves through the exception raised at index Count,
            ' which closes the writer and restores selind.
            Do While Not i4 = ListBox3.Items.Count
                ListBox3.SelectedIndex = i4 + 1
                listItems1.WriteLine(ListBox3.SelectedItem)
                i4 = i4 + 1
            Loop
        Catch ex As Exception
            listItems1.Close()
            ListBox3.SelectedIndex = selind
        End Try

        Dim i1 As Integer

        i1 = -1
        Dim listItems As New StreamWriter("D:\channelHD\film prev position\Lfileno.txt")
        Dim selind1 As Integer
        selind1 = ListBox4.SelectedIndex
        Try

            Do While Not i1 = ListBox4.Items.Count
                ListBox4.SelectedIndex = i1 + 1
                listItems.WriteLine(ListBox4.SelectedItem)
                i1 = i1 + 1
            Loop
        Catch ex As Exception
            listItems.Close()
            ListBox4.SelectedIndex = selind1
        End Try

        Dim i2 As Integer

        i2 = -1
        Dim listItems2 As New StreamWriter("D:\channelHD\film prev position\Lfname.txt")
        Dim selind2 As Integer
        selind2 = ListBox5.SelectedIndex
        Try

            ' ListBox5 rows go to Lfname.txt. Its restored selection feeds Label7 further down.
            Do While Not i2 = ListBox5.Items.Count
                ListBox5.SelectedIndex = i2 + 1
                listItems2.WriteLine(ListBox5.SelectedItem)
                i2 = i2 + 1
            Loop
        Catch ex As Exception
            listItems2.Close()
            ListBox5.SelectedIndex = selind2
        End Try

        Dim i3 As Integer

        i3 = -1
        Dim listItems3 As New StreamWriter("D:\channelHD\film prev position\Ltpos.txt")
        Dim selind3 As Integer
        selind3 = ListBox6.SelectedIndex
        Try

            Do While Not i3 = ListBox6.Items.Count
                ListBox6.SelectedIndex = i3 + 1
                listItems3.WriteLine(ListBox6.SelectedItem)
                i3 = i3 + 1
            Loop
        Catch ex As Exception
            listItems3.Close()
            ListBox6.SelectedIndex = selind3
        End Try
        ' Handover happens only once all four files are closed, so BreackScreen never opens while
        ' a writer is still pending.
        BreackScreen.Show()
        BreackScreen.Label9.Text = "6"
        BreackScreen.Label7.Text = ListBox5.Text
        BreackScreen.Label4.Text = "I'll be back after Azan of Zuhr"
        BreackScreen.Timer2.Enabled = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Asr variant. It closes Titleband, saves the four files, and opens BreackScreen with "7".
    ''' </summary>
    Private Sub Timer16_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer16.Tick
        Titleband.Close()
        'Memory Position

        Dim i4 As Integer

        ListBox6.Items.Clear()
        ListBox6.Items.Add(Label21.Text)
        ListBox6.SelectedIndex = "0"
        i4 = -1
        Dim listItems1 As New StreamWriter("D:\channelHD\film prev position\Llname.txt")
        Dim selind As Integer
        selind = ListBox3.SelectedIndex
        Try

            ' Same walk as the other ticks: the loop leaves when selecting index Count throws, and
            ' the Catch closes Llname.txt.
            Do While Not i4 = ListBox3.Items.Count
                ListBox3.SelectedIndex = i4 + 1
                listItems1.WriteLine(ListBox3.SelectedItem)
                i4 = i4 + 1
            Loop
        Catch ex As Exception
            listItems1.Close()
            ListBox3.SelectedIndex = selind
        End Try

        Dim i1 As Integer

        i1 = -1
        Dim listItems As New StreamWriter("D:\channelHD\film prev position\Lfileno.txt")
        Dim selind1 As Integer
        selind1 = ListBox4.SelectedIndex
        Try

            Do While Not i1 = ListBox4.Items.Count
                ListBox4.SelectedIndex = i1 + 1
                listItems.WriteLine(ListBox4.SelectedItem)
                i1 = i1 + 1
            Loop
        Catch ex As Exception
            listItems.Close()
            ListBox4.SelectedIndex = selind1
        End Try

        Dim i2 As Integer

        i2 = -1
        Dim listItems2 As New StreamWriter("D:\channelHD\film prev position\Lfname.txt")
        Dim selind2 As Integer
        selind2 = ListBox5.SelectedIndex
        Try

            Do While Not i2 = ListBox5.Items.Count
                ListBox5.SelectedIndex = i2 + 1
                listItems2.WriteLine(ListBox5.SelectedItem)
                i2 = i2 + 1
            Loop
        Catch ex As Exception
            listItems2.Close()
            ListBox5.SelectedIndex = selind2
        End Try

        Dim i3 As Integer

        i3 = -1
        Dim listItems3 As New StreamWriter("D:\channelHD\film prev position\Ltpos.txt")
        Dim selind3 As Integer
        selind3 = ListBox6.SelectedIndex
        Try

            Do While Not i3 = ListBox6.Items.Count
                ListBox6.SelectedIndex = i3 + 1
                listItems3.WriteLine(ListBox6.SelectedItem)
                i3 = i3 + 1
            Loop
        Catch ex As Exception
            listItems3.Close()
            ListBox6.SelectedIndex = selind3
        End Try
        BreackScreen.Show()
        BreackScreen.Label9.Text = "7"
        ' Label7 takes ListBox5's text after its selection was restored, so it matches what the
        ' user had selected.
        BreackScreen.Label7.Text = ListBox5.Text
        BreackScreen.Label4.Text = "I'll be back after Azan of Asr"
        BreackScreen.Timer2.Enabled = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Maghrib variant. It closes Titleband, saves the four files, and opens BreackScreen with "8".
    ''' </summary>
    Private Sub Timer17_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer17.Tick
        Titleband.Close()
        'Memory Position

        Dim i4 As Integer

        ListBox6.Items.Clear()
        ListBox6.Items.Add(Label21.Text)
        ListBox6.SelectedIndex = "0"
        i4 = -1
        Dim listItems1 As New StreamWriter("D:\channelHD\film prev position\Llname.txt")
        Dim selind As Integer
        selind = ListBox3.SelectedIndex
        Try

            ' Each ListBox3 row is selected, then written. The row count decides how many lines
            ' Llname.txt gets, before the throw at index Count ends the loop.
            Do While Not i4 = ListBox3.Items.Count
                ListBox3.SelectedIndex = i4 + 1
                listItems1.WriteLine(ListBox3.SelectedItem)
                i4 = i4 + 1
            Loop
        Catch ex As Exception
            listItems1.Close()
            ListBox3.SelectedIndex = selind
        End Try

        Dim i1 As Integer

        i1 = -1
        Dim listItems As New StreamWriter("D:\channelHD\film prev position\Lfileno.txt")
        Dim selind1 As Integer
        selind1 = ListBox4.SelectedIndex
        Try

            Do While Not i1 = ListBox4.Items.Count
                ListBox4.SelectedIndex = i1 + 1
                listItems.WriteLine(ListBox4.SelectedItem)
                i1 = i1 + 1
            Loop
        Catch ex As Exception
            listItems.Close()
            ListBox4.SelectedIndex = selind1
        End Try

        Dim i2 As Integer

        i2 = -1
        Dim listItems2 As New StreamWriter("D:\channelHD\film prev position\Lfname.txt")
        Dim selind2 As Integer
        selind2 = ListBox5.SelectedIndex
        Try

            Do While Not i2 = ListBox5.Items.Count
                ListBox5.SelectedIndex = i2 + 1
                listItems2.WriteLine(ListBox5.SelectedItem)
                i2 = i2 + 1
            Loop
        Catch ex As Exception
            listItems2.Close()
            ListBox5.SelectedIndex = selind2
        End Try

        Dim i3 As Integer

        i3 = -1
        Dim listItems3 As New StreamWriter("D:\channelHD\film prev position\Ltpos.txt")
        Dim selind3 As Integer
        selind3 = ListBox6.SelectedIndex
        Try

            Do While Not i3 = ListBox6.Items.Count
                ListBox6.SelectedIndex = i3 + 1
                listItems3.WriteLine(ListBox6.SelectedItem)
                i3 = i3 + 1
            Loop
        Catch ex As Exception
            listItems3.Close()
            ListBox6.SelectedIndex = selind3
        End Try
        ' BreackScreen is shown and filled with "8", the ListBox5 text and the Maghrib message
        ' before its Timer2 is started.
        BreackScreen.Show()
        BreackScreen.Label9.Text = "8"
        BreackScreen.Label7.Text = ListBox5.Text
        BreackScreen.Label4.Text = "I'll be back after Azan of Maghrib"
        BreackScreen.Timer2.Enabled = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Isha variant. It closes Titleband, saves the four files, and opens BreackScreen with "9".
    ''' </summary>
    Private Sub Timer18_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer18.Tick
        Titleband.Close()
        'Memory Position

        Dim i4 As Integer

        ListBox6.Items.Clear()
        ListBox6.Items.Add(Label21.Text)
        ListBox6.SelectedIndex = "0"
        i4 = -1
        Dim listItems1 As New StreamWriter("D:\channelHD\film prev position\Llname.txt")
        Dim selind As Integer
        selind = ListBox3.SelectedIndex
        Try

            Do While Not i4 = ListBox3.Items.Count
                ListBox3.SelectedIndex = i4 + 1
                listItems1.WriteLine(ListBox3.SelectedItem)
                i4 = i4 + 1
            Loop
        Catch ex As Exception
            listItems1.Close()
            ListBox3.SelectedIndex = selind
        End Try

        Dim i1 As Integer

        i1 = -1
        Dim listItems As New StreamWriter("D:\channelHD\film prev position\Lfileno.txt")
        Dim selind1 As Integer
        selind1 = ListBox4.SelectedIndex
        Try

            ' Lfileno.txt is filled from ListBox4 in row order, and the writer is closed only in
            ' the Catch that ends the loop.
            Do While Not i1 = ListBox4.Items.Count
                ListBox4.SelectedIndex = i1 + 1
                listItems.WriteLine(ListBox4.SelectedItem)
                i1 = i1 + 1
            Loop
        Catch ex As Exception
            listItems.Close()
            ListBox4.SelectedIndex = selind1
        End Try

        Dim i2 As Integer

        i2 = -1
        Dim listItems2 As New StreamWriter("D:\channelHD\film prev position\Lfname.txt")
        Dim selind2 As Integer
        selind2 = ListBox5.SelectedIndex
        Try

            Do While Not i2 = ListBox5.Items.Count
                ListBox5.SelectedIndex = i2 + 1
                listItems2.WriteLine(ListBox5.SelectedItem)
                i2 = i2 + 1
            Loop
        Catch ex As Exception
            listItems2.Close()
            ListBox5.SelectedIndex = selind2
        End Try

        Dim i3 As Integer

        i3 = -1
        Dim listItems3 As New StreamWriter("D:\channelHD\film prev position\Ltpos.txt")
        Dim selind3 As Integer
        selind3 = ListBox6.SelectedIndex
        Try

            Do While Not i3 = ListBox6.Items.Count
                ListBox6.SelectedIndex = i3 + 1
                listItems3.WriteLine(ListBox6.SelectedItem)
                i3 = i3 + 1
            Loop
        Catch ex As Exception
            listItems3.Close()
            ListBox6.SelectedIndex = selind3
        End Try
        ' After this last handover Me.Close ends the form, so nothing on it runs after
        ' BreackScreen takes over.
        BreackScreen.Show()
        BreackScreen.Label9.Text = "9"
        BreackScreen.Label7.Text = ListBox5.Text
        BreackScreen.Label4.Text = "I'll be back after Azan of Isha"
        BreackScreen.Timer2.Enabled = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Button9 to Button13 write TextBox2 into Label35 down to Label31, the same labels the
    ''' ListBox39 to ListBox43 handlers fill.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Label35.Text = TextBox2.Text
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Label34.Text = TextBox2.Text
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Label33.Text = TextBox2.Text
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Label32.Text = TextBox2.Text
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Label31.Text = TextBox2.Text
    End Sub

    ''' <summary>
    ''' Button14 is the only button aimed at Label22, which no list box handler here writes.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Label22.Text = TextBox2.Text
    End Sub

    ''' <summary>
    ''' Saves the same four files as the other ticks but shows no other form and closes nothing. Its
    ''' timer is not disabled, so the snapshot is rewritten on every tick.
    ''' </summary>
    Private Sub Timer19_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer19.Tick
        'Memory Position

        Dim i4 As Integer

        ListBox6.Items.Clear()
        ListBox6.Items.Add(Label21.Text)
        ListBox6.SelectedIndex = "0"
        i4 = -1
        ' Each tick overwrites Llname.txt from the start, so the file always reflects ListBox3 as
        ' it is at that tick.
        Dim listItems1 As New StreamWriter("D:\channelHD\film prev position\Llname.txt")
        Dim selind As Integer
        selind = ListBox3.SelectedIndex
        Try

            Do While Not i4 = ListBox3.Items.Count
                ListBox3.SelectedIndex = i4 + 1
                listItems1.WriteLine(ListBox3.SelectedItem)
                i4 = i4 + 1
            Loop
        Catch ex As Exception
            listItems1.Close()
            ListBox3.SelectedIndex = selind
        End Try

        Dim i1 As Integer

        i1 = -1
        Dim listItems As New StreamWriter("D:\channelHD\film prev position\Lfileno.txt")
        Dim selind1 As Integer
        selind1 = ListBox4.SelectedIndex
        Try

            Do While Not i1 = ListBox4.Items.Count
                ListBox4.SelectedIndex = i1 + 1
                listItems.WriteLine(ListBox4.SelectedItem)
                i1 = i1 + 1
            Loop
        Catch ex As Exception
            listItems.Close()
            ListBox4.SelectedIndex = selind1
        End Try

        Dim i2 As Integer

        i2 = -1
        Dim listItems2 As New StreamWriter("D:\channelHD\film prev position\Lfname.txt")
        Dim selind2 As Integer
        selind2 = ListBox5.SelectedIndex
        Try

            Do While Not i2 = ListBox5.Items.Count
                ListBox5.SelectedIndex = i2 + 1
                listItems2.WriteLine(ListBox5.SelectedItem)
                i2 = i2 + 1
            Loop
        Catch ex As Exception
            listItems2.Close()
            ListBox5.SelectedIndex = selind2
        End Try

        Dim i3 As Integer

        i3 = -1
        Dim listItems3 As New StreamWriter("D:\channelHD\film prev position\Ltpos.txt")
        Dim selind3 As Integer
        selind3 = ListBox6.SelectedIndex
        Try

            ' ListBox6 holds only the Label21 row, so Ltpos.txt is rewritten with that single line
            ' each time.
            Do While Not i3 = ListBox6.Items.Count
                ListBox6.SelectedIndex = i3 + 1
                listItems3.WriteLine(ListBox6.SelectedItem)
                i3 = i3 + 1
            Loop
        Catch ex As Exception
            listItems3.Close()
            ListBox6.SelectedIndex = selind3
        End Try
    End Sub

End Class
