''' <summary>
''' The break screen. Songscreen and Filmscreen show it when a break or azan time comes, with the
''' slot in Label9 ("1" to "4" the ad parts, "5" to "9" Fajr, Zuhr, Asr, Maghrib and Isha), the
''' programme or film name in Label7 and, for an azan, the return message in Label4. It shows the
''' break background for the seconds in staytime.txt, then hands on: Timer2 (from Filmscreen) and
''' Timer4 (from Songscreen) to Advertisescreen or Azanscreen, Timer3 and Timer5 (from
''' Advertisescreen when its ads end) back to the film or the songs.
''' </summary>
Public Class BreackScreen

    ''' <summary>
    ''' Seconds shown so far, counted by whichever timer the caller enabled.
    ''' </summary>
    Dim i As Integer
    Dim staytime As Integer

    Private Sub BreackScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Placed like the other screens, from the first line of VscreenPos.txt.
        Dim pos As New System.IO.StreamReader("D:\channelHD\ViedeoscreenPosition\VscreenPos.txt")
        Me.Left = pos.ReadLine()
        pos.Close()
        ' screen.txt holds the path of the background picture that VideoadSettings saved with part 1.
        Dim sr As New System.IO.StreamReader("D:\channelHD\breack screen\screen.txt")
        Me.BackgroundImage = System.Drawing.Image.FromFile(sr.ReadLine())
        sr.Close()
        Dim st As New System.IO.StreamReader("D:\channelHD\breack screen\staytime.txt")
        staytime = st.ReadLine()
        st.Close()
        i = 0
        ' The screen on air, as the other playout screens write it: emerVideoSettings and crawl3 act
        ' on the screen this label names, which is closed during the break.
        PlayControl.Label1.Text = Me.Name
    End Sub

    ''' <summary>
    ''' Film side: after the stay time, an ad slot goes to Advertisescreen's Timer1 and an azan
    ''' slot to Azanscreen's Timer1.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        i += 1
        If i >= staytime Then
            Timer2.Enabled = False
            If Label9.Text <= 4 Then
                Advertisescreen.Show()
                Advertisescreen.Label55.Text = Label9.Text
                ' Label14 is the name Advertisescreen hands back to this screen after its ads.
                Advertisescreen.Label14.Text = Label7.Text
                Advertisescreen.Timer1.Enabled = True
            Else
                Azanscreen.Show()
                Azanscreen.Label55.Text = Label9.Text - 4
                Azanscreen.Timer1.Enabled = True
            End If
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Song side: the same with Advertisescreen's Timer3 and Azanscreen's Timer2.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        i += 1
        If i >= staytime Then
            Timer4.Enabled = False
            If Label9.Text <= 4 Then
                Advertisescreen.Show()
                Advertisescreen.Label55.Text = Label9.Text
                Advertisescreen.Label14.Text = Label7.Text
                Advertisescreen.Timer3.Enabled = True
            Else
                Azanscreen.Show()
                Azanscreen.Label55.Text = Label9.Text - 4
                Azanscreen.Timer2.Enabled = True
            End If
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' After the ads of the film side: back to the film's resume, as EmerVideoScreen does.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        i += 1
        If i >= staytime Then
            Timer3.Enabled = False
            Filmscreen.Show()
            Filmscreen.Timer7.Enabled = True
            Advertisescreen.Close()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' After the ads of the song side: back to the songs' resume.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        i += 1
        If i >= staytime Then
            Timer5.Enabled = False
            Songscreen.Show()
            Songscreen.Timer7.Enabled = True
            Songscreen.Timer13.Enabled = True
            Advertisescreen.Close()
            Me.Close()
        End If
    End Sub
End Class
