Imports System.IO

''' <summary>
''' On-air score board: loops the title clip of ScoreboardSet (Scoreboard\ScTitle.txt) at the saved
''' size, position and transparency, with Panel1 below it holding the score (TextBox4) when the score
''' is shown. ScoreboardSet pushes later changes onto Panel1, TextBox4 and Height directly.
''' </summary>
Public Class Scoreboard

    ' First line of a file under D:\channelHD\Scoreboard, as ScoreboardSet writes them.
    Private Function Setting(ByVal name As String) As String
        Dim reader As New StreamReader("D:\channelHD\Scoreboard\" & name)
        Setting = reader.ReadLine()
        reader.Close()
    End Function

    Private Sub Scoreboard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sr As New StreamReader("D:\channelHD\Scoreboard\ScTitle.txt")
        While sr.Peek() > -1
            ListBox1.Items.Add(sr.ReadLine())
        End While
        sr.Close()
        Me.Width = Setting("width.txt")
        Me.Height = Setting("height.txt")
        Me.Left = Setting("LPosscore.txt")
        Me.Top = Setting("Tposscore.txt")
        Me.Opacity = Setting("trans.txt")
        ' Check states are saved by name ("Checked" / "Unchecked").
        If Setting("Scstate.txt") = "Checked" Then
            Panel1.Visible = True
            Me.Height += Panel1.Height
        End If
        TextBox4.Text = Setting("Score.txt")
        If Setting("sclogotran.txt") = "Checked" Then
            TextBox4.BackColor = Color.Black
        End If
        If ListBox1.Items.Count > 0 Then
            ListBox1.SelectedIndex = 0
            AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
        End If
    End Sub

    ''' <summary>
    ''' Loops the title clip list: when the player stops, the next item plays, after the last the first.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If ListBox1.Items.Count > 0 AndAlso AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
            ListBox1.SelectedIndex = (ListBox1.SelectedIndex + 1) Mod ListBox1.Items.Count
            AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
        End If
    End Sub
End Class
