''' <summary>
''' Lets the user choose between showing the clock form (mode "1") or the clockDigital form (mode
''' "2"), set an opacity value, and save these and two other text values to one-line text files
''' under D:\channelHD. On load, each file is read into a list box and index 0 is selected. The list
''' box's SelectedIndexChanged handler then copies that line into the matching text box. When they
''' tick, Timer1 turns the mode in TextBox3 into a checked box, and Timer2 applies the TextBox5
''' opacity to both clock forms. CheckBox1 and CheckBox2 are kept mutually exclusive, and Button1
''' rewrites every file from the text boxes and shows only the chosen clock form. Button2 and
''' Button3 close this form, opening PlayControl or TimerLogoset.
''' </summary>
Public Class ClockSettings

    ''' <summary>
    ''' Both clock forms are closed first, so only the form shown at the end stays open; with
    ''' neither box checked, both stay closed and nothing is written.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        clock.Close()
        clockDigital.Close()
        ' Mode 1 writes each of the four values to its file with the same pattern, then shows the
        ' clock form.
        If CheckBox1.CheckState = CheckState.Checked Then
            ' The list is cut down to the single current text value, so the file written below
            ' ends up holding just that one line.
            ListBox1.Items.Clear()
            ListBox1.Items.Add(TextBox1.Text)
            ' i starts at -1 so the first pass selects index 0.
            Dim i As Integer = -1
            Dim SW As New System.IO.StreamWriter("D:\channelHD\clock position\LPos.txt")
            Dim oldIndex As Integer
            oldIndex = ListBox1.SelectedIndex
            ' The loop ends only through the exception: with one item, i=-1 selects and writes
            ' index 0 and i becomes 0; 0 differs from Count 1, so index 1 is selected, which is
            ' out of range and throws ArgumentOutOfRangeException.
            Try
                Do Until (i = ListBox1.Items.Count)
                    ListBox1.SelectedIndex = (i + 1)
                    SW.WriteLine(ListBox1.SelectedItem)
                    i = i + 1
                Loop
            Catch excpt As Exception
                ' Closing the writer here flushes the line to LPos.txt; the saved index is -1,
                ' because Clear left nothing selected, so it is restored before index 0 is
                ' selected below.
                SW.Close()
                ListBox1.SelectedIndex = oldIndex
            End Try
            ' The string "0" converts to index 0; selecting it raises SelectedIndexChanged, which
            ' copies the item back into TextBox1.
            ListBox1.SelectedIndex = "0"

            ' Same write pattern, saving TextBox2 to TPos.txt.
            ListBox2.Items.Clear()
            ListBox2.Items.Add(TextBox2.Text)
            Dim j As Integer = -1
            Dim SW1 As New System.IO.StreamWriter("D:\channelHD\clock position\TPos.txt")
            Dim oldIndex1 As Integer
            oldIndex1 = ListBox2.SelectedIndex
            Try
                Do Until (j = ListBox2.Items.Count)
                    ListBox2.SelectedIndex = (j + 1)
                    SW1.WriteLine(ListBox2.SelectedItem)
                    j = j + 1
                Loop
            Catch excpt As Exception
                SW1.Close()
                ListBox2.SelectedIndex = oldIndex1
            End Try
            ListBox2.SelectedIndex = "0"


            ' ListBox4 and Trans.txt carry the TextBox5 text, the same value that the opacity
            ' branch below parses.
            ListBox4.Items.Clear()
            ListBox4.Items.Add(TextBox5.Text)
            Dim k As Integer = -1
            Dim SW2 As New System.IO.StreamWriter("D:\channelHD\clock position\Trans.txt")
            Dim oldIndex2 As Integer
            oldIndex2 = ListBox4.SelectedIndex
            Try
                Do Until (k = ListBox4.Items.Count)
                    ListBox4.SelectedIndex = (k + 1)
                    SW2.WriteLine(ListBox4.SelectedItem)
                    k = k + 1
                Loop
            Catch excpt As Exception
                SW2.Close()
                ListBox4.SelectedIndex = oldIndex2
            End Try
            ListBox4.SelectedIndex = "0"


            ListBox3.Items.Clear()
            ListBox3.Items.Add(TextBox3.Text)
            ' The mode value is mirrored into PlayControl's ListBox3, so that list holds the same
            ' single entry as this one.
            PlayControl.ListBox3.Items.Clear()
            PlayControl.ListBox3.Items.Add(TextBox3.Text)
            Dim n As Integer = -1
            Dim SW3 As New System.IO.StreamWriter("D:\channelHD\clock\Selectclock.txt")
            Dim oldIndex3 As Integer
            oldIndex3 = ListBox3.SelectedIndex
            Try
                Do Until (n = ListBox3.Items.Count)
                    ListBox3.SelectedIndex = (n + 1)
                    SW3.WriteLine(ListBox3.SelectedItem)
                    n = n + 1
                Loop
            Catch excpt As Exception
                SW3.Close()
                ListBox3.SelectedIndex = oldIndex3
            End Try
            ListBox3.SelectedIndex = "0"
            ' Selecting index 0 there relies on the one item just added to that list.
            PlayControl.ListBox3.SelectedIndex = "0"

            ' The text is parsed as a number for this comparison; an empty or non-numeric entry
            ' is treated like 1 or more. Below 1, the clock gets a blue transparency key and that opacity; for example,
            ' "0.5" sets Opacity to 0.5. At 1 or more, only a black key is set and Opacity is left
            ' as it was.
            Dim opacityValue As Double
            If Double.TryParse(TextBox5.Text, opacityValue) AndAlso opacityValue < 1 Then
                clock.Show()
                clockDigital.Close()
                clock.TransparencyKey = Color.Blue
                clock.Opacity = opacityValue
            Else
                clock.Show()
                clockDigital.Close()
                clock.TransparencyKey = Color.Black
            End If

        End If
        ' Mode 2 repeats the same four writes, then shows clockDigital instead of clock.
        If CheckBox2.CheckState = CheckState.Checked Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add(TextBox1.Text)
            Dim i As Integer = -1
            Dim SW As New System.IO.StreamWriter("D:\channelHD\clock position\LPos.txt")
            Dim oldIndex As Integer
            oldIndex = ListBox1.SelectedIndex
            Try
                Do Until (i = ListBox1.Items.Count)
                    ListBox1.SelectedIndex = (i + 1)
                    SW.WriteLine(ListBox1.SelectedItem)
                    i = i + 1
                Loop
            Catch excpt As Exception
                SW.Close()
                ListBox1.SelectedIndex = oldIndex
            End Try
            ListBox1.SelectedIndex = "0"

            ListBox2.Items.Clear()
            ListBox2.Items.Add(TextBox2.Text)
            Dim j As Integer = -1
            Dim SW1 As New System.IO.StreamWriter("D:\channelHD\clock position\TPos.txt")
            Dim oldIndex1 As Integer
            oldIndex1 = ListBox2.SelectedIndex
            Try
                Do Until (j = ListBox2.Items.Count)
                    ListBox2.SelectedIndex = (j + 1)
                    SW1.WriteLine(ListBox2.SelectedItem)
                    j = j + 1
                Loop
            Catch excpt As Exception
                SW1.Close()
                ListBox2.SelectedIndex = oldIndex1
            End Try
            ListBox2.SelectedIndex = "0"


            ListBox4.Items.Clear()
            ListBox4.Items.Add(TextBox5.Text)
            Dim k As Integer = -1
            Dim SW2 As New System.IO.StreamWriter("D:\channelHD\clock position\Trans.txt")
            Dim oldIndex2 As Integer
            oldIndex2 = ListBox4.SelectedIndex
            Try
                Do Until (k = ListBox4.Items.Count)
                    ListBox4.SelectedIndex = (k + 1)
                    SW2.WriteLine(ListBox4.SelectedItem)
                    k = k + 1
                Loop
            Catch excpt As Exception
                SW2.Close()
                ListBox4.SelectedIndex = oldIndex2
            End Try
            ListBox4.SelectedIndex = "0"

            ListBox3.Items.Clear()
            ListBox3.Items.Add(TextBox3.Text)
            PlayControl.ListBox3.Items.Clear()
            PlayControl.ListBox3.Items.Add(TextBox3.Text)
            Dim n As Integer = -1
            Dim SW3 As New System.IO.StreamWriter("D:\channelHD\clock\Selectclock.txt")
            Dim oldIndex3 As Integer
            oldIndex3 = ListBox3.SelectedIndex
            Try
                Do Until (n = ListBox3.Items.Count)
                    ListBox3.SelectedIndex = (n + 1)
                    SW3.WriteLine(ListBox3.SelectedItem)
                    n = n + 1
                Loop
            Catch excpt As Exception
                SW3.Close()
                ListBox3.SelectedIndex = oldIndex3
            End Try
            ListBox3.SelectedIndex = "0"
            PlayControl.ListBox3.SelectedIndex = "0"

            Dim opacityValue As Double
            ' Same opacity rule as mode 1, applied to clockDigital; clock.Close() keeps the other
            ' form closed.
            If Double.TryParse(TextBox5.Text, opacityValue) AndAlso opacityValue < 1 Then
                clockDigital.Show()
                clock.Close()
                clockDigital.TransparencyKey = Color.Blue
                clockDigital.Opacity = opacityValue
            Else
                clockDigital.Show()
                clock.Close()
                clockDigital.TransparencyKey = Color.Black
            End If

        End If
    End Sub


    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBox1.Text = ListBox1.Text
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBox2.Text = ListBox2.Text
    End Sub

    ''' <summary>
    ''' PlayControl is shown, with CheckBox10 cleared, only when neither mode box is checked;
    ''' otherwise the form just closes.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If CheckBox1.CheckState = CheckState.Unchecked Then
            If CheckBox2.CheckState = CheckState.Unchecked Then
                PlayControl.Show()
                PlayControl.CheckBox10.CheckState = CheckState.Unchecked
            End If
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Expects each of the four files to exist and hold at least one line. A missing file makes the
    ''' StreamReader constructor throw, and an empty one leaves its list empty, so selecting index 0
    ''' throws.
    ''' </summary>
    Private Sub ClockSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim srL As New System.IO.StreamReader("D:\channelHD\clock position\LPos.txt")

        ' Peek returns -1 at end of stream, so every line becomes a list item.
        Do While srL.Peek() > -1
            ListBox1.Items.Add(srL.ReadLine)
        Loop
        srL.Close()
        ' Selecting index 0 raises SelectedIndexChanged, which fills TextBox1 with the file's
        ' first line.
        ListBox1.SelectedIndex = "0"
        Dim srT As New System.IO.StreamReader("D:\channelHD\clock position\TPos.txt")

        Do While srT.Peek() > -1
            ListBox2.Items.Add(srT.ReadLine)
        Loop
        srT.Close()
        ListBox2.SelectedIndex = "0"

        Dim srt1 As New System.IO.StreamReader("D:\channelHD\clock position\Trans.txt")

        Do While srt1.Peek() > -1
            ListBox4.Items.Add(srt1.ReadLine)
        Loop
        srt1.Close()
        ListBox4.SelectedIndex = "0"

        ' Selectclock.txt holds the "1" or "2" written from TextBox3; loading it puts that value
        ' back into TextBox3 for Timer1 to act on.
        Dim srt2 As New System.IO.StreamReader("D:\channelHD\clock\Selectclock.txt")

        Do While srt2.Peek() > -1
            ListBox3.Items.Add(srt2.ReadLine)
        Loop
        srt2.Close()
        ListBox3.SelectedIndex = "0"


    End Sub

    ''' <summary>
    ''' Checking records mode "2" and unchecks CheckBox1; unchecking does nothing, so TextBox3 keeps
    ''' its last value.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.CheckState = CheckState.Checked Then
            TextBox3.Text = "2"
            CheckBox1.CheckState = CheckState.Unchecked
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Mirrors CheckBox2's handler for mode "1".
        If CheckBox1.CheckState = CheckState.Checked Then
            TextBox3.Text = "1"
            CheckBox2.CheckState = CheckState.Unchecked
        End If

    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBox3.Text = ListBox3.Text
    End Sub

    ''' <summary>
    ''' Waits until TextBox3 holds "1" or "2", checks the matching box and stops itself. The
    ''' CheckedChanged handler then writes the same value into TextBox3 and clears the other box.
    ''' Any other text leaves the timer running.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If TextBox3.Text = "1" Then
            CheckBox1.CheckState = CheckState.Checked
            Timer1.Enabled = False
        End If
        If TextBox3.Text = "2" Then
            CheckBox2.CheckState = CheckState.Checked
            Timer1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The handler wired to ListBox1 keeps TextBox1 equal to the selected line, including each
    ''' selection made while Button1 writes LPos.txt.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        TextBox1.Text = ListBox1.Text
    End Sub

    ''' <summary>
    ''' Keeps TextBox2 equal to the selected ListBox2 line, as on load and during Button1's write
    ''' loop.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        TextBox2.Text = ListBox2.Text

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Applies the TextBox5 opacity rule used by Button1 to both clock forms at once. The timer
    ''' disables itself after a single tick in either branch.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        Dim opacityValue As Double
        If Double.TryParse(TextBox5.Text, opacityValue) AndAlso opacityValue < 1 Then
            clockDigital.TransparencyKey = Color.Blue
            clock.TransparencyKey = Color.Blue
            clockDigital.Opacity = opacityValue
            clock.Opacity = opacityValue
            Timer2.Enabled = False
        Else
            clockDigital.TransparencyKey = Color.Black
            clock.TransparencyKey = Color.Black
            Timer2.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Keeps TextBox3, the mode value Timer1 and Button1 read, equal to the selected ListBox3 line.
    ''' </summary>
    Private Sub ListBox3_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        TextBox3.Text = ListBox3.Text
    End Sub

    ''' <summary>
    ''' Keeps TextBox5, the opacity text parsed by Button1 and Timer2, equal to the selected
    ''' ListBox4 line.
    ''' </summary>
    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged
        TextBox5.Text = ListBox4.Text
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Shows TimerLogoset with Button4 and Button5 made visible, then closes this form.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TimerLogoset.Show()
        TimerLogoset.Button4.Visible = True
        TimerLogoset.Button5.Visible = True
        Me.Close()
    End Sub
End Class
