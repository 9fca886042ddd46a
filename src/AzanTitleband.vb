Public Class AzanTitleband
    ''' <summary>
    ''' i is shared by the Timer2 and Timer4 countdowns, and each resets it to 1 when handing over.
    ''' x is shared by both song-rotation handlers and is mirrored into Songscreen.Label12.
    ''' </summary>
    Dim i, j, a, x As Integer
    Private Sub azanTitleband_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Width = 0

        i = 1

        j = 1
        x = 0
        Me.BackgroundImage = System.Drawing.Image.FromFile("D:\channelHD\Film name display\backimage.jpg")
        Dim sr As New System.IO.StreamReader("D:\channelHD\Film name display\screen.txt")
        While sr.Peek() > -1
            Me.ListBox1.Items.Add(sr.ReadLine())
        End While
        sr.Close()
        ' Only the first line of each file is ever used. The string "0" is converted to an integer
        ' index.
        Me.ListBox1.SelectedIndex = "0"


        Dim sr_p As New System.IO.StreamReader("D:\channelHD\Film name display\positionT.txt")
        While sr_p.Peek() > -1
            Me.ListBox2.Items.Add(sr_p.ReadLine())
        End While
        sr_p.Close()
        ' Selecting index 0 raises SelectedIndexChanged, which moves the form to the first line of
        ' the file. The items must be loaded first, and an empty file throws here.
        Me.ListBox2.SelectedIndex = "0"

        Dim sr_l As New System.IO.StreamReader("D:\channelHD\Film name display\positionL.txt")
        While sr_l.Peek() > -1
            Me.ListBox3.Items.Add(sr_l.ReadLine())
        End While
        sr_l.Close()
        Me.ListBox3.SelectedIndex = "0"

        Dim sr_d As New System.IO.StreamReader("D:\channelHD\Film name display\display.txt")
        While sr_d.Peek() > -1
            Me.ListBox4.Items.Add(sr_d.ReadLine())
        End While
        sr_d.Close()
        Me.ListBox4.SelectedIndex = "0"

        Dim sr_s As New System.IO.StreamReader("D:\channelHD\Film name display\stay.txt")
        While sr_s.Peek() > -1
            Me.ListBox5.Items.Add(sr_s.ReadLine())
        End While
        sr_s.Close()
        Me.ListBox5.SelectedIndex = "0"
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged


    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        ' The first line must be numeric, or the conversion to Top throws.
        Me.Top = Me.ListBox2.Text

    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged

        Me.Left = Me.ListBox3.Text
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The band starts at width 0 and grows 5 pixels per tick, so it stops after 141 ticks at
        ' width 705.
        If Me.Width > 700 Then

            Me.Timer2.Enabled = True
            Me.Timer1.Enabled = False

        Else

            Me.Width += 5
        End If

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick


        ' With 10 in stay.txt, i runs from 1 to 11, so the band stays open for about 11 ticks of
        ' one second.
        If i > (Me.ListBox5.Text) Then
            i = 1

            Me.Timer3.Enabled = True
            Me.Timer2.Enabled = False
        Else
            i += 1
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub



    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        If Me.Width < 20 Then

            Me.Timer4.Enabled = True
            Me.Timer3.Enabled = False
        Else

            ' Timer3 keeps the default 100 ms interval. From 705 the width reaches 5 after 35
            ' steps.
            Me.Width -= 20
        End If
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        ' Ticks come every minute. With 5 in display.txt, the band reopens on the fifth tick,
        ' about 5 minutes after it closed.
        If i >= (Me.ListBox4.Text) Then

            i = 1

            Me.Timer6.Enabled = True
            Me.Timer1.Enabled = True
            Me.Timer4.Enabled = False
        Else
            i += 1
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged

    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        ' Cropping to 40 pixels keeps only Label1's row visible, because Label2 to Label5 sit at
        ' y=42 in a 79-pixel-high band.
        Me.Height = 40

        ' Any value other than "1" to "5" leaves Timer6 polling every second.
        If Azanscreen.Label55.Text = "1" Then
            Me.Label1.Text = "Azan of Fajr"
            Me.Timer1.Enabled = True
            Me.Timer6.Enabled = False
        End If

        If Azanscreen.Label55.Text = "2" Then
            Me.Label1.Text = "Azan of Zuhr"
            Me.Timer1.Enabled = True
            Me.Timer6.Enabled = False
        End If

        If Azanscreen.Label55.Text = "3" Then
            Me.Label1.Text = "Azan of Asr"
            Me.Timer1.Enabled = True
            Me.Timer6.Enabled = False
        End If

        If Azanscreen.Label55.Text = "4" Then
            Me.Label1.Text = "Azan of Maghrib"
            Me.Timer1.Enabled = True
            Me.Timer6.Enabled = False
        End If

        If Azanscreen.Label55.Text = "5" Then
            Me.Label1.Text = "Azan of Isha"
            Me.Timer1.Enabled = True
            Me.Timer6.Enabled = False
        End If

    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick

    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer77.Tick

        Me.Label1.Text = Songscreen.ListBox24.Text
        Me.Label2.Text = Songscreen.ListBox14.Text
        Me.Label3.Text = Songscreen.ListBox4.Text

        ' x is compared with a string, so the string is converted to a number. Every Else adds 1,
        ' so x can rise by up to 6 per tick: from 0 the first tick leaves x at 6. A later block
        ' overrides an earlier one, so the highest threshold passed decides the labels.
        If x > "25" Then

            Me.Label1.Text = Songscreen.ListBox24.Text
            Me.Label2.Text = Songscreen.ListBox15.Text
            Me.Label3.Text = Songscreen.ListBox5.Text
        Else
            x += 1
        End If

        If x > "75" Then

            Me.Label1.Text = Songscreen.ListBox24.Text
            Me.Label2.Text = Songscreen.ListBox16.Text
            Me.Label3.Text = Songscreen.ListBox6.Text
        Else
            x += 1
        End If

        If x > "100" Then

            Me.Label1.Text = Songscreen.ListBox24.Text
            Me.Label2.Text = Songscreen.ListBox17.Text
            Me.Label3.Text = Songscreen.ListBox7.Text
        Else
            x += 1
        End If

        If x > "125" Then

            Me.Label1.Text = Songscreen.ListBox24.Text
            Me.Label2.Text = Songscreen.ListBox18.Text
            Me.Label3.Text = Songscreen.ListBox8.Text
        Else
            x += 1
        End If
        If x > "150" Then

            Me.Label1.Text = Songscreen.ListBox24.Text
            Me.Label2.Text = Songscreen.ListBox23.Text
            Me.Label3.Text = Songscreen.ListBox9.Text
        Else
            x += 1
        End If

        If x > "175" Then
            x = 0
            Me.Label1.Text = Songscreen.ListBox24.Text
            Me.Label3.Text = Songscreen.ListBox24.Text
            Me.Label3.AutoSize = True
            Me.Label2.Text = ""
            Me.Label5.Text = ""
            ' This overrides the position read from positionT.txt.
            Me.Top = 100

            Me.Timer77.Enabled = False
        Else
            x += 1
        End If
        Songscreen.Label12.Text = x
    End Sub

    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Timer9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Timer10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Timer11_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ListBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox5.SelectedIndexChanged

    End Sub

    Private Sub Timer7_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick

        If x > 40 Then

            Me.Label2.Text = Songscreen.ListBox14.Text
            Me.Label3.Text = Songscreen.ListBox4.Text
        Else
            x += 1
        End If

        If x > 50 Then

            Me.Label2.Text = Songscreen.ListBox15.Text
            Me.Label3.Text = Songscreen.ListBox5.Text
        Else
            x += 1
        End If

        If x > 60 Then

            Me.Label2.Text = Songscreen.ListBox16.Text
            Me.Label3.Text = Songscreen.ListBox6.Text
        Else
            x += 1
        End If

        If x > 70 Then

            Me.Label2.Text = Songscreen.ListBox17.Text
            Me.Label3.Text = Songscreen.ListBox7.Text
        Else
            x += 1
        End If

        If x > 80 Then

            Me.Label2.Text = Songscreen.ListBox18.Text
            Me.Label3.Text = Songscreen.ListBox8.Text
        Else
            x += 1
        End If

        If x > 90 Then

            Me.Label2.Text = Songscreen.ListBox23.Text
            Me.Label3.Text = Songscreen.ListBox9.Text
        Else
            x += 1
        End If
        If x = 110 Then
            x = 0

            Me.Timer7.Enabled = False

        End If
        Songscreen.Label12.Text = x
    End Sub
End Class
