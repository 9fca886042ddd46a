' Stand-in for Managed DirectX's Microsoft.DirectX.AudioVideoPlayback.Video, which can't be had here.
' It keeps the same timeline as the media player stand-in: the length of a WAV file, played by the clock.
Namespace Global.Microsoft.DirectX.AudioVideoPlayback
    Public Class Video
        Implements IDisposable
        Private ReadOnly mPlayer As New AxWMPLib.AxWindowsMediaPlayer()

        ' Opens the file without playing it.
        Public Shared Function FromFile(ByVal fileName As String) As Video
            Dim result As New Video()
            result.mPlayer.URL = fileName
            result.mPlayer.Ctlcontrols.pause()
            Return result
        End Function

        Public Sub Play()
            mPlayer.Ctlcontrols.play()
        End Sub

        Public Sub Pause()
            mPlayer.Ctlcontrols.pause()
        End Sub

        Public Sub [Stop]()
            mPlayer.Ctlcontrols.stop()
        End Sub

        Public Property CurrentPosition As Double
            Get
                Return mPlayer.Ctlcontrols.currentPosition
            End Get
            Set(ByVal value As Double)
                mPlayer.Ctlcontrols.currentPosition = value
            End Set
        End Property

        Public ReadOnly Property Duration As Double
            Get
                Return mPlayer.Duration
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
            mPlayer.Dispose()
        End Sub
    End Class
End Namespace
