''' <summary>
''' Shown when a main menu's countdown runs out. frmmain1 and mainscreen show it again every 31
''' seconds, so the playout is started in Load, which runs once for this instance, and the form
''' only ever hides: showing it again brings back the notice without a second playout.
''' </summary>
Public Class AutoStartScrren

    ''' <summary>
    ''' Starts the song playout as PlayControl's Play Songs does: Songscreen's Timer1 loads today's
    ''' list and hands on to films, breaks and azan at their times.
    ''' </summary>
    Private Sub AutoStartScrren_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Songscreen.Show()
        Songscreen.Timer1.Enabled = True
    End Sub

    Private Sub AutoStartScrren_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            Timer1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The notice stays for Timer1's interval, then the form hides (never closes).
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Me.Hide()
    End Sub
End Class
