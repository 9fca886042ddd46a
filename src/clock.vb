Imports System.IO

''' <summary>
''' The analog clock: clockDigital's twin, placed from the same clock position files, with the time
''' drawn as a clock face. Black is the transparency key, so only the ring, marks and hands show.
''' </summary>
Public Class clock
    Private Sub clock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Kept off screen until Timer2 places it, as clockDigital is.
        Me.Top = 1024
        Dim LPos As New StreamReader("D:\channelHD\clock position\LPos.txt")
        While LPos.Peek > -1
            ListBox1.Items.Add(LPos.ReadLine)
        End While
        LPos.Close()
        ListBox1.SelectedIndex = "0"
        Dim TaPos As New StreamReader("D:\channelHD\clock position\TPos.txt")
        While TaPos.Peek > -1
            ListBox2.Items.Add(TaPos.ReadLine)
        End While
        TaPos.Close()
        ListBox2.SelectedIndex = "0"
    End Sub
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Label1.Text = ListBox1.Text
    End Sub
    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        Label2.Text = ListBox2.Text
    End Sub
    ''' <summary>
    ''' Runs once, 1000 ms after start, as in clockDigital.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Me.Left = Label1.Text
        Me.Top = Label2.Text
        Timer2.Enabled = False
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each second the face is painted again with the new time.
        Me.Invalidate()
    End Sub
    Private Sub clock_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim t As Date = Now
        Dim g As Graphics = e.Graphics
        Dim r As Single = Math.Min(ClientSize.Width, ClientSize.Height) / 2 - 3
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        g.TranslateTransform(ClientSize.Width / 2, ClientSize.Height / 2)
        Dim face As New Pen(Color.FromArgb(224, 224, 224), 3)
        g.DrawEllipse(face, -r, -r, 2 * r, 2 * r)
        ' Hour marks, then the hands: hour, minute and second, each turned from 12 o'clock.
        For h As Integer = 0 To 11
            g.DrawLine(face, 0, -r * 0.82!, 0, -r)
            g.RotateTransform(30)
        Next
        DrawHand(g, New Pen(Color.FromArgb(224, 224, 224), 5), ((t.Hour Mod 12) + t.Minute / 60) * 30, r * 0.5!)
        DrawHand(g, New Pen(Color.FromArgb(224, 224, 224), 3), (t.Minute + t.Second / 60) * 6, r * 0.75!)
        DrawHand(g, New Pen(Color.Red, 1), t.Second * 6, r * 0.85!)
        face.Dispose()
    End Sub
    Private Sub DrawHand(ByVal g As Graphics, ByVal p As Pen, ByVal degrees As Single, ByVal length As Single)
        g.RotateTransform(degrees)
        g.DrawLine(p, 0!, 0!, 0!, -length)
        g.RotateTransform(-degrees)
        p.Dispose()
    End Sub
End Class
