''' <summary>
''' The film start on air. Songscreen (Timer20 to Timer26) and Advertisescreen (Timer8 to Timer14)
''' show it at a film time with Label50 = the film slot (1-7) and Timer4 enabled; it starts that
''' slot's film on Filmscreen and stays behind it until Songscreen takes over again and closes it.
''' EmerVideoScreen shows it again with Timer6 after an emergency video that interrupted it.
''' </summary>
Public Class schedulescreen

    Private Sub schedulescreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' emerVideoSettings reads this to know which screen to stop.
        PlayControl.Label1.Text = "schedulescreen"
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Timer4.Enabled = False
        PlayControl.Label1.Text = "schedulescreen"
        ' Filmscreen's Timer2 loads today's lists and its Timer3 starts the slot named in Label22.
        Filmscreen.Show()
        Filmscreen.Label22.Text = Label50.Text
        Filmscreen.Timer2.Enabled = True
    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        ' emerVideoSettings closed the screen that held Label50, so the film goes on from the
        ' position Filmscreen last saved (its Timer7 resume, as EmerVideoScreen resumes Filmscreen).
        Timer6.Enabled = False
        PlayControl.Label1.Text = "schedulescreen"
        Filmscreen.Show()
        Filmscreen.Timer7.Enabled = True
    End Sub
End Class
