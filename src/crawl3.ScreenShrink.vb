' Shrinks the Songscreen control 10 pixels per Timer18 tick toward a 1093 by 627 size.
Imports System
Imports System.IO.Ports
Imports Microsoft.DirectX.AudioVideoPlayback

Partial Public Class crawl3
    Inherits System.Windows.Forms.Form

    Private Sub Timer18_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer18.Tick

        ' Height and width are checked separately, so the timer stops once either reaches its
        ' target, while the other still shrinks in that same tick.
        If Songscreen.Height = 627 Then

            Songscreen.Height = 627
            Timer18.Enabled = False
        Else

            ' A height of 657, for example, takes three ticks to reach 627.
            Songscreen.Height = Songscreen.Height - 10
        End If

        If Songscreen.Width = 1093 Then

            Songscreen.Width = 1093
            Timer18.Enabled = False
        Else

            Songscreen.Width = Songscreen.Width - 10
        End If

    End Sub

    Private Sub Timer19_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer19.Tick

    End Sub

End Class
