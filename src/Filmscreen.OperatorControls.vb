' Saves the operator's film lists and the current playback position to text files, and drives two
' players: a DirectX video and a Windows Media Player control. Button15 writes ListBox3, ListBox4,
' ListBox5 and the position from Label21 (held in ListBox6) each to its own file, one item per
' line, then ends the program. ListBox6's selection feeds Label21 and TextBox3, which Button16 and
' the Timer20 seek read back as a video position.
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports System.IO

Partial Public Class Filmscreen
    Inherits System.Windows.Forms.Form

    Private video As Microsoft.DirectX.AudioVideoPlayback.Video

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click

        ListBox6.Items.Clear()
        ListBox6.Items.Add(Label21.Text)
        ' Selecting the only item raises ListBox6_SelectedIndexChanged, which copies it back to
        ' Label21 and into TextBox3. The string "0" is converted to index 0.
        ListBox6.SelectedIndex = "0"

        Dim li As Integer = -1
        Dim l1 As Integer
        Dim l4 As Integer
        Dim l3 As Integer
        Dim l5 As Integer
        Dim l6 As Integer

        Dim myriadress As StreamWriter
        myriadress = New StreamWriter("D:\channelHD\film prev position\Llname.txt")

        l3 = ListBox3.SelectedIndex

        ' The loop never ends by its Until test; it ends when selecting index Count throws. With 3
        ' items, indexes 0 to 2 are written, then setting index 3 fails. The Catch then closes the
        ' writer, which flushes the lines to disk, and restores the selection saved in l3.
        Try
            Do Until li = ListBox3.Items.Count
                ListBox3.SelectedIndex = (li + 1)

                myriadress.WriteLine(ListBox3.SelectedItem)

                li = li + 1


            Loop
        Catch ex As Exception
            myriadress.Close()
            ListBox3.SelectedIndex = l3

        End Try

        l1 = -1


        Dim myriadress1 As StreamWriter

        myriadress1 = New StreamWriter("D:\channelHD\film prev position\Lfileno.txt")

        l4 = ListBox4.SelectedIndex

        ' Same exception-terminated walk as above, writing ListBox4 into Lfileno.txt.
        Try
            Do Until l1 = ListBox4.Items.Count
                ListBox4.SelectedIndex = (l1 + 1)

                myriadress1.WriteLine(ListBox4.SelectedItem)
                l1 = l1 + 1


            Loop
        Catch ex As Exception
            myriadress1.Close()

            ListBox4.SelectedIndex = l4

        End Try

        Dim l2 As Integer = -1

        Dim myriadress2 As StreamWriter
        myriadress2 = New StreamWriter("D:\channelHD\film prev position\Lfname.txt")

        l5 = ListBox5.SelectedIndex

        Try
            Do Until l2 = ListBox5.Items.Count
                ListBox5.SelectedIndex = (l2 + 1)

                myriadress2.WriteLine(ListBox5.SelectedItem)

                l2 = l2 + 1


            Loop
        Catch ex As Exception
            myriadress2.Close()

            ListBox5.SelectedIndex = l5

        End Try
        Dim l10 As Integer = -1

        Dim myriadress20 As StreamWriter
        myriadress20 = New StreamWriter("D:\channelHD\film prev position\Ltpos.txt")

        l6 = ListBox6.SelectedIndex
        ' Walking ListBox6 also fires its SelectedIndexChanged handler, so Label21 and TextBox3
        ' follow each item as it is written to Ltpos.txt.
        Try
            Do Until l10 = ListBox6.Items.Count
                ListBox6.SelectedIndex = (l10 + 1)

                myriadress20.WriteLine(ListBox6.SelectedItem)

                l10 = l10 + 1


            Loop
        Catch ex As Exception
            ' Once this Catch finishes, End terminates the whole application, so the four files
            ' are the last thing Button15 produces.
            myriadress20.Close()

            ListBox6.SelectedIndex = l6

        End Try

        End

    End Sub




    Private Sub ListBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox6.SelectedIndexChanged
        ' Keeps the label and the seek text box in step with ListBox6, so Button16 and Timer20
        ' seek to the same value.
        Label21.Text = ListBox6.Text
        Me.TextBox3.Text = ListBox6.Text
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' The selected text is converted implicitly to the video's position in seconds; text that
        ' is not numeric throws here.
        video.CurrentPosition = ListBox6.Text
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub ListBox38_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox38.SelectedIndexChanged

    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button17_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Timer20_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer20.Tick

        ' This runs once per Button17 click, because the timer disables itself before seeking.
        Timer20.Enabled = False
        ' Stopping before the position is set, then playing, restarts playback from TextBox3's
        ' value.
        video.Stop()
        video.CurrentPosition = Me.TextBox3.Text
        video.Play()
    End Sub

    Private Sub Button17_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click

        ' The seek is not done inside the click; it runs on the next Timer20 tick.
        Timer20.Enabled = True
    End Sub

    Private Sub Timer21_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' Jumps the Media Player control forward by 120 seconds from its current position.
        AxWindowsMediaPlayer3.Ctlcontrols.currentPosition = AxWindowsMediaPlayer3.Ctlcontrols.currentPosition + 120
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' Any error from the backward seek is skipped, so a failed jump leaves playback where it
        ' was instead of raising.
        On Error Resume Next
        AxWindowsMediaPlayer3.Ctlcontrols.currentPosition = AxWindowsMediaPlayer3.Ctlcontrols.currentPosition - 120
    End Sub

    Private Sub Timer21_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer21.Tick


    End Sub

    Private Sub AxWindowsMediaPlayer3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxWindowsMediaPlayer3.Enter

    End Sub

    ''' <summary>
    ''' Terminates at once without writing the files that Button15 saves.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        End
    End Sub
End Class
