''' <summary>
''' The film screen's title band: SongTitleband's band (its Load, slide and wait timers) fed from
''' Filmscreen's lists instead of Songscreen's. Label1 shows the film on air (the slot in
''' Filmscreen.Label22), Label2 the next slot's film and Label3 its time. Filmscreen shows it with
''' Timer6 and closes it at breaks.
''' </summary>
Public Class Titleband

    Protected Overrides Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Filmscreen's Timer12 fills ListBox24 to ListBox30 from filmname1-7.txt, and its Load fills
        ' ListBox32 to ListBox38 from FilmPlaytime1-7.txt.
        Dim names() As ListBox = {Filmscreen.ListBox24, Filmscreen.ListBox25, Filmscreen.ListBox26, Filmscreen.ListBox27, Filmscreen.ListBox28, Filmscreen.ListBox29, Filmscreen.ListBox30}
        Dim times() As ListBox = {Filmscreen.ListBox32, Filmscreen.ListBox33, Filmscreen.ListBox34, Filmscreen.ListBox35, Filmscreen.ListBox36, Filmscreen.ListBox37, Filmscreen.ListBox38}
        ' As on the song band, any other value leaves Timer6 enabled, so it checks again every second.
        Dim slot As Integer = Val(Filmscreen.Label22.Text)
        If slot >= 1 And slot <= 7 Then
            Label1.Text = names(slot - 1).Text
            If slot < 7 Then
                Label2.Text = names(slot).Text
                Label3.Text = times(slot).Text
            Else
                ' The last film has no next one: as the song band's "7", only the title stays.
                Label3.Text = Label1.Text
                Label3.AutoSize = True
                Label2.Text = ""
                Label5.Text = ""
            End If
            Timer1.Enabled = True
            Timer6.Enabled = False
        End If
    End Sub
End Class
