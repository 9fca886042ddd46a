''' <summary>
''' The azan break. BreackScreen shows it after its stay time for an azan slot, with Label55 the
''' prayer ("1" to "5" = Fajr, Zuhr, Asr, Maghrib, Isha) and Timer1 (film side) or Timer2 (song
''' side) enabled. It shows the break background with AzanTitleband over it, titled for the prayer,
''' and once the band has shown that title and closed again (its Timer4 then waits for the next
''' showing) it resumes the interrupted screen.
''' </summary>
Public Class Azanscreen

    Private Sub Azanscreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim pos As New System.IO.StreamReader("D:\channelHD\ViedeoscreenPosition\VscreenPos.txt")
        Me.Left = pos.ReadLine()
        pos.Close()
        Dim sr As New System.IO.StreamReader("D:\channelHD\breack screen\screen.txt")
        Me.BackgroundImage = System.Drawing.Image.FromFile(sr.ReadLine())
        sr.Close()
        ' The screen on air, as the other playout screens write it: emerVideoSettings and crawl3 act
        ' on the screen this label names, which is closed during the break.
        PlayControl.Label1.Text = Me.Name
        ' The band reads Label55 on its Timer6 ticks, after the caller has set it.
        AzanTitleband.Show()
        AzanTitleband.Timer6.Enabled = True
    End Sub

    ''' <summary>
    ''' Film side: Filmscreen's resume does not close this screen or the band, so they close here.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If AzanTitleband.Timer4.Enabled Then
            Timer1.Enabled = False
            Filmscreen.Show()
            Filmscreen.Timer7.Enabled = True
            AzanTitleband.Close()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Song side: Songscreen's resume (Timer7) closes this screen and the band.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If AzanTitleband.Timer4.Enabled Then
            Timer2.Enabled = False
            Songscreen.Show()
            Songscreen.Timer7.Enabled = True
            Songscreen.Timer13.Enabled = True
        End If
    End Sub
End Class
