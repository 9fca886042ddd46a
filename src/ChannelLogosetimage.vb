Imports System.IO
''' <summary>
''' Settings form for the still-image channel logo, logostyle's Image choice. ChLogo shows the image
''' whose path is in image\Chlogo.txt when logostyle.txt holds 1, placed, sized and faded from the
''' same files as the video logo of ChanelLogoset.
''' </summary>
Public Class ChannelLogosetimage

    Private Sub ChannelLogosetimage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each text box takes the first line of its file. As in ChanelLogoset, every file must exist.
        Dim r As New StreamReader("D:\channelHD\Channel Logo\image\Chlogo.txt")
        TextBox1.Text = r.ReadLine()
        r.Close()
        Dim r2 As New StreamReader("D:\channelHD\Channel Logo\LPosChlogo.txt")
        TextBox2.Text = r2.ReadLine()
        r2.Close()
        Dim r3 As New StreamReader("D:\channelHD\Channel Logo\TposChlogo.txt")
        TextBox3.Text = r3.ReadLine()
        r3.Close()
        Dim r4 As New StreamReader("D:\channelHD\Channel Logo\trans.txt")
        TextBox4.Text = r4.ReadLine()
        r4.Close()
        Dim r5 As New StreamReader("D:\channelHD\Channel Logo\chlogowidth.txt")
        TextBox5.Text = r5.ReadLine()
        r5.Close()
        Dim r6 As New StreamReader("D:\channelHD\Channel Logo\chlogoheight.txt")
        TextBox6.Text = r6.ReadLine()
        r6.Close()
        ' The preview has the size ChLogo gives the image on air.
        PictureBox2.Width = TextBox5.Text
        PictureBox2.Height = TextBox6.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim open As New OpenFileDialog
        open.Title = "Channel Logo"
        open.InitialDirectory = "D:\channelHD\Channel Logo\image\"
        open.Filter = "Image Files(*.png)|*.png|Image Files(*.jpg)|*.jpg|Image Files(*.bmp)|*.bmp|Image Files(*.gif)|*.gif|All Files(*.*)|*.*"
        If open.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBox1.Text = open.FileName
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' ChLogo loads the image the same way, through ImageLocation.
        PictureBox2.ImageLocation = TextBox1.Text
    End Sub

    ''' <summary>
    ''' Writes the image path, position, transparency and size, each as a one-line file, and style 1
    ''' into logostyle.txt, so that ChLogo shows the image the next time it opens.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim file As New System.IO.StreamWriter("D:\channelHD\Channel Logo\image\Chlogo.txt")
        file.WriteLine(TextBox1.Text)
        file.Close()
        Dim file2 As New System.IO.StreamWriter("D:\channelHD\Channel Logo\LPosChlogo.txt")
        file2.WriteLine(TextBox2.Text)
        file2.Close()
        Dim file3 As New System.IO.StreamWriter("D:\channelHD\Channel Logo\TposChlogo.txt")
        file3.WriteLine(TextBox3.Text)
        file3.Close()
        Dim file4 As New System.IO.StreamWriter("D:\channelHD\Channel Logo\trans.txt")
        file4.WriteLine(TextBox4.Text)
        file4.Close()
        Dim file5 As New System.IO.StreamWriter("D:\channelHD\Channel Logo\chlogowidth.txt")
        file5.WriteLine(TextBox5.Text)
        file5.Close()
        Dim file6 As New System.IO.StreamWriter("D:\channelHD\Channel Logo\chlogoheight.txt")
        file6.WriteLine(TextBox6.Text)
        file6.Close()
        ' ChanelLogoset's Save writes 0 here, which turns ChLogo back to the video list.
        Dim file7 As New System.IO.StreamWriter("D:\channelHD\Channel Logo\logostyle.txt")
        file7.WriteLine("1")
        file7.Close()
        MsgBox("Channel Logo saved")
        PictureBox2.Width = TextBox5.Text
        PictureBox2.Height = TextBox6.Text
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        frmmain2.Show()
        Me.Close()
    End Sub
End Class
