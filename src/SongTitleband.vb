Public Class SongTitleband
    ''' <summary>
    ''' i is shared by Timer2 and Timer4. Each resets it to 1 when it hands over, so only one of
    ''' them may run at a time. x is shared by Timer6, Timer7 and Timer77.
    ''' </summary>
    Dim i, j, a, x As Integer
    Private Sub Titleband_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The band starts fully closed, and Timer1 widens it from here.
        Me.Width = 0
        i = 1
        j = 1
        x = 0
        PictureBox1.Height = 77
        PictureBox1.Width = 188
        Me.BackgroundImage = System.Drawing.Image.FromFile("D:\channelHD\Film name display\backimage.jpg")

        Dim objreader As New System.IO.StreamReader("D:\channelHD\Film name display\screen.txt")
        Do While objreader.Peek() > -1
            ListBox1.Items.Add(objreader.ReadLine())
        Loop
        objreader.Close()
        ' Setting SelectedIndex raises SelectedIndexChanged, which applies the first line of the
        ' file. An empty file has no index 0, so this line throws.
        ListBox1.SelectedIndex = "0"


        Dim objreader2 As New System.IO.StreamReader("D:\channelHD\Film name display\positionT.txt")
        Do While objreader2.Peek() > -1
            ListBox2.Items.Add(objreader2.ReadLine())
        Loop
        objreader2.Close()
        ListBox2.SelectedIndex = "0"

        Dim objreader3 As New System.IO.StreamReader("D:\channelHD\Film name display\positionL.txt")
        Do While objreader3.Peek() > -1
            ListBox3.Items.Add(objreader3.ReadLine())
        Loop
        objreader3.Close()
        ListBox3.SelectedIndex = "0"

        Dim objreader4 As New System.IO.StreamReader("D:\channelHD\Film name display\display.txt")
        Do While objreader4.Peek() > -1
            ListBox4.Items.Add(objreader4.ReadLine())
        Loop
        objreader4.Close()
        ListBox4.SelectedIndex = "0"


        Dim objreader5 As New System.IO.StreamReader("D:\channelHD\Film name display\stay.txt")
        Do While objreader5.Peek() > -1
            ListBox5.Items.Add(objreader5.ReadLine())
        Loop
        objreader5.Close()
        ListBox5.SelectedIndex = "0"


    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' The first line of screen.txt is read as the path of the logo image.
        PictureBox1.BackgroundImage = System.Drawing.Image.FromFile(ListBox1.Text)
        PictureBox1.Height = 77
        PictureBox1.Width = 188
        ' The form height follows the logo, so the strip stays 77 px tall.
        Me.Height = PictureBox1.Height
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        ' The first line of positionT.txt is converted to an integer. A non-numeric line throws
        ' here.
        Me.Top = ListBox2.Text
    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        ' The first line of positionL.txt sets the left edge and is converted the same way.
        Me.Left = ListBox3.Text
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Growing 5 px every 10 ms from 0, the band passes 700 at 705 px, after 141 ticks.
        If Me.Width > 700 Then
            Timer2.Enabled = True
            Timer1.Enabled = False

        Else

            Me.Width = Me.Width + 5

        End If
    End Sub


    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' ListBox5 holds the first line of stay.txt, and VB converts it to a number for this
        ' comparison. Timer2 ticks every 1000 ms, so a value of 10 lets i run from 1 to 11 and the
        ' band stays open about 11 seconds.
        If i > ListBox5.Text Then
            i = 1
            Timer3.Enabled = True
            Timer2.Enabled = False
        Else
            i = i + 1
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
            Timer4.Enabled = True
            Timer3.Enabled = False
        Else
            ' The band shrinks 20 px per tick and stops once it is under 20 px wide. From 705 px
            ' that takes 35 ticks.
            Me.Width = Me.Width - 20
        End If
    End Sub


    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        ' The first line of display.txt is compared as a number. Timer4 ticks every 60000 ms, so a
        ' value of 5 keeps the band closed for about 5 minutes before Timer6 and Timer1 reopen it.
        If i >= ListBox4.Text Then
            i = 1
            Timer6.Enabled = True
            Timer1.Enabled = True
            Timer4.Enabled = False
        Else
            i = i + 1
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Titleband, the film screen's band, inherits this form and overrides only this handler, which
    ''' is where the band's texts come from.
    ''' </summary>
    Protected Overridable Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick


        ' ListBox25 on Songscreen picks the slot. An empty value starts the Timer7 rotation, "1"
        ' to "6" show one fixed slot, and "7" shows only ListBox24. Any other value leaves Timer6
        ' enabled, so it checks again every second.
        If Songscreen.ListBox25.Text = "" Then

            ' Timer7 counts from this value, so x must be zero before Timer7 starts.
            x = 0
            Label1.Text = Songscreen.ListBox24.Text
            Label2.Text = Songscreen.ListBox13.Text
            Label3.Text = Songscreen.ListBox3.Text
            Timer1.Enabled = True
            Timer7.Enabled = True
            Timer6.Enabled = False

        Else


            If Songscreen.ListBox25.Text = "1" Then

                Label1.Text = Songscreen.ListBox24.Text
                Label2.Text = Songscreen.ListBox14.Text
                Label3.Text = Songscreen.ListBox4.Text
                Timer1.Enabled = True
                Timer6.Enabled = False

            End If

            If Songscreen.ListBox25.Text = "2" Then


                Label1.Text = Songscreen.ListBox24.Text
                Label2.Text = Songscreen.ListBox15.Text
                Label3.Text = Songscreen.ListBox5.Text
                Timer1.Enabled = True
                Timer6.Enabled = False

            End If

            If Songscreen.ListBox25.Text = "3" Then

                Label1.Text = Songscreen.ListBox24.Text
                Label2.Text = Songscreen.ListBox16.Text
                Label3.Text = Songscreen.ListBox6.Text
                Timer1.Enabled = True
                Timer6.Enabled = False

            End If

            If Songscreen.ListBox25.Text = "4" Then

                Label1.Text = Songscreen.ListBox24.Text
                Label2.Text = Songscreen.ListBox17.Text
                Label3.Text = Songscreen.ListBox7.Text
                Timer1.Enabled = True
                Timer6.Enabled = False

            End If

            If Songscreen.ListBox25.Text = "5" Then

                Label1.Text = Songscreen.ListBox24.Text
                Label2.Text = Songscreen.ListBox18.Text
                Label3.Text = Songscreen.ListBox8.Text
                Timer1.Enabled = True
                Timer6.Enabled = False

            End If

            If Songscreen.ListBox25.Text = "6" Then

                Label1.Text = Songscreen.ListBox24.Text
                Label2.Text = Songscreen.ListBox23.Text
                Label3.Text = Songscreen.ListBox9.Text
                Timer1.Enabled = True
                Timer6.Enabled = False

            End If

            If Songscreen.ListBox25.Text = "7" Then

                ' Label2 and Label5 are blanked so only the ListBox24 text is visible in this
                ' mode.
                Label1.Text = Songscreen.ListBox24.Text
                Label3.Text = Songscreen.ListBox24.Text
                Label3.AutoSize = True
                Label2.Text = ""
                Label5.Text = ""
                Timer1.Enabled = True
                Timer6.Enabled = False


            End If

        End If


    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick

    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer77.Tick

        Label1.Text = Songscreen.ListBox24.Text
        Label2.Text = Songscreen.ListBox14.Text
        Label3.Text = Songscreen.ListBox4.Text

        ' These thresholds are strings that VB converts to numbers for the comparison.
        If x > "25" Then
            Label1.Text = Songscreen.ListBox24.Text
            Label2.Text = Songscreen.ListBox15.Text
            Label3.Text = Songscreen.ListBox5.Text
        Else
            x = x + 1
        End If

        If x > "75" Then


            Label1.Text = Songscreen.ListBox24.Text
            Label2.Text = Songscreen.ListBox16.Text
            Label3.Text = Songscreen.ListBox6.Text


        Else
            x = x + 1
        End If


        If x > "100" Then


            Label1.Text = Songscreen.ListBox24.Text
            Label2.Text = Songscreen.ListBox17.Text
            Label3.Text = Songscreen.ListBox7.Text


        Else
            x = x + 1
        End If


        If x > "125" Then


            Label1.Text = Songscreen.ListBox24.Text
            Label2.Text = Songscreen.ListBox18.Text
            Label3.Text = Songscreen.ListBox8.Text


        Else
            x = x + 1
        End If


        If x > "150" Then


            Label1.Text = Songscreen.ListBox24.Text
            Label2.Text = Songscreen.ListBox23.Text
            Label3.Text = Songscreen.ListBox9.Text


        Else
            x = x + 1
        End If


        If x > "175" Then

            x = 0
            Label1.Text = Songscreen.ListBox24.Text
            Label3.Text = Songscreen.ListBox24.Text
            Label3.AutoSize = True

            Label2.Text = ""
            Label5.Text = ""
            Me.Top = 100
            Timer77.Enabled = False

        Else

            x = x + 1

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

    ''' <summary>
    ''' Every check still below its threshold adds one to x, so x can grow by up to six per tick. A
    ''' later passed check overwrites the labels set by an earlier one. Starting from 0, the first
    ''' six ticks leave x at 36 and the labels as Timer6 set them.
    ''' </summary>
    Private Sub Timer7_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        If x > 40 Then

            Label2.Text = Songscreen.ListBox14.Text
            Label3.Text = Songscreen.ListBox4.Text

        Else
            x = x + 1

        End If

        If x > 50 Then

            Label2.Text = Songscreen.ListBox15.Text
            Label3.Text = Songscreen.ListBox5.Text
        Else
            x = x + 1

        End If

        If x > 60 Then

            Label2.Text = Songscreen.ListBox16.Text
            Label3.Text = Songscreen.ListBox6.Text
        Else
            x = x + 1

        End If

        If x > 70 Then

            Label2.Text = Songscreen.ListBox17.Text
            Label3.Text = Songscreen.ListBox7.Text
        Else
            x = x + 1

        End If

        If x > 80 Then

            Label2.Text = Songscreen.ListBox18.Text
            Label3.Text = Songscreen.ListBox8.Text
        Else
            x = x + 1

        End If

        If x > 90 Then

            Label2.Text = Songscreen.ListBox23.Text
            Label3.Text = Songscreen.ListBox9.Text
        Else
            x = x + 1

        End If

        If x = 110 Then

            x = 0
            Timer7.Enabled = False
        End If

        ' This mirrors the counter onto the main screen.
        Songscreen.Label12.Text = x


    End Sub

    Private Sub Label3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub
End Class
