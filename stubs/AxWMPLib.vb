' Stand-in for the Windows Media Player ActiveX control (AxWMPLib, WMPLib), which can't be had here.
' It plays nothing: it keeps a timeline. Setting URL opens the medium and starts it, raising
' OpenStateChange and PlayStateChange; the medium's length
' comes from the file's WAV header, and a file it can't open or read ends at once. playState is Playing
' until the end of that length, then Stopped.
Imports System.ComponentModel
Imports System.IO

Namespace Global.WMPLib
    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPaused = 2
        wmppsPlaying = 3
    End Enum
End Namespace

Namespace Global.AxWMPLib
    Public Class _WMPOCXEvents_OpenStateChangeEvent
        Public newState As Integer
        Public Sub New(ByVal newState As Integer)
            Me.newState = newState
        End Sub
    End Class

    Public Class _WMPOCXEvents_PlayStateChangeEvent
        Public newState As Integer
        Public Sub New(ByVal newState As Integer)
            Me.newState = newState
        End Sub
    End Class

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Private mUrl As String = ""
        Private mDuration As Double
        Private mStartPosition As Double
        Private mState As WMPLib.WMPPlayState = WMPLib.WMPPlayState.wmppsUndefined
        Private ReadOnly mClock As New Stopwatch()
        Public ReadOnly Ctlcontrols As PlayerControls
        Public ReadOnly settings As New PlayerSettings()
        Public ReadOnly currentMedia As Media
        Public Property OcxState As AxHost.State
        Public Event OpenStateChange(ByVal sender As Object, ByVal e As _WMPOCXEvents_OpenStateChangeEvent)
        Public Event PlayStateChange(ByVal sender As Object, ByVal e As _WMPOCXEvents_PlayStateChangeEvent)

        Public Sub New()
            Ctlcontrols = New PlayerControls(Me)
            currentMedia = New Media(Me)
            BackColor = Color.Black
        End Sub

        Public Property URL As String
            Get
                Return mUrl
            End Get
            Set(ByVal value As String)
                mUrl = value
                mClock.Reset()
                mStartPosition = 0
                If String.IsNullOrEmpty(value) Then
                    mDuration = 0
                    mState = WMPLib.WMPPlayState.wmppsUndefined
                    Return
                End If
                mDuration = WaveLength(value)
                mState = WMPLib.WMPPlayState.wmppsPlaying
                mClock.Start()
                RaiseEvent OpenStateChange(Me, New _WMPOCXEvents_OpenStateChangeEvent(13))
                RaiseEvent PlayStateChange(Me, New _WMPOCXEvents_PlayStateChangeEvent(mState))
            End Set
        End Property

        Public ReadOnly Property playState As WMPLib.WMPPlayState
            Get
                If mState = WMPLib.WMPPlayState.wmppsPlaying AndAlso Position >= mDuration Then
                    mClock.Reset()
                    mStartPosition = 0
                    mState = WMPLib.WMPPlayState.wmppsStopped
                End If
                Return mState
            End Get
        End Property

        Friend Property Position As Double
            Get
                Return mStartPosition + mClock.Elapsed.TotalSeconds
            End Get
            Set(ByVal value As Double)
                mStartPosition = value
                If mClock.IsRunning Then mClock.Restart() Else mClock.Reset()
            End Set
        End Property

        Friend ReadOnly Property Duration As Double
            Get
                Return mDuration
            End Get
        End Property

        Friend Sub SetState(ByVal state As WMPLib.WMPPlayState)
            If String.IsNullOrEmpty(mUrl) OrElse playState = state Then Return
            Dim at As Double = If(state = WMPLib.WMPPlayState.wmppsStopped, 0, Position)
            mClock.Reset()
            mStartPosition = at
            mState = state
            If state = WMPLib.WMPPlayState.wmppsPlaying Then mClock.Start()
        End Sub

        ' Seconds of sound in a WAV file (byte rate and data size from its header); 0 where it can't be read.
        Friend Shared Function WaveLength(ByVal path As String) As Double
            Try
                Using r As New BinaryReader(File.OpenRead(path))
                    If New String(r.ReadChars(4)) <> "RIFF" Then Return 0
                    r.ReadInt32()
                    If New String(r.ReadChars(4)) <> "WAVE" Then Return 0
                    Dim byteRate As Integer = 0
                    While r.BaseStream.Position + 8 <= r.BaseStream.Length
                        Dim id As String = New String(r.ReadChars(4))
                        Dim size As Integer = r.ReadInt32()
                        If id = "fmt " Then
                            r.ReadInt32()
                            byteRate = r.ReadInt32()
                            r.BaseStream.Seek(size - 8, SeekOrigin.Current)
                        ElseIf id = "data" Then
                            If byteRate <= 0 Then Return 0
                            Return Math.Min(size, r.BaseStream.Length - r.BaseStream.Position) / byteRate
                        Else
                            r.BaseStream.Seek(size, SeekOrigin.Current)
                        End If
                    End While
                End Using
            Catch ex As Exception
            End Try
            Return 0
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PlayerControls
        Private ReadOnly mPlayer As AxWindowsMediaPlayer
        Friend Sub New(ByVal player As AxWindowsMediaPlayer)
            mPlayer = player
        End Sub
        Public Sub play()
            mPlayer.SetState(WMPLib.WMPPlayState.wmppsPlaying)
        End Sub
        Public Sub pause()
            mPlayer.SetState(WMPLib.WMPPlayState.wmppsPaused)
        End Sub
        Public Sub [stop]()
            mPlayer.SetState(WMPLib.WMPPlayState.wmppsStopped)
        End Sub
        Public Property currentPosition As Double
            Get
                Return If(mPlayer.playState = WMPLib.WMPPlayState.wmppsUndefined, 0, mPlayer.Position)
            End Get
            Set(ByVal value As Double)
                mPlayer.Position = value
            End Set
        End Property
    End Class

    Public Class PlayerSettings
        Public Property mute As Boolean
    End Class

    Public Class Media
        Private ReadOnly mPlayer As AxWindowsMediaPlayer
        Friend Sub New(ByVal player As AxWindowsMediaPlayer)
            mPlayer = player
        End Sub
        Public ReadOnly Property durationString As String
            Get
                Dim seconds As Integer = CInt(Math.Round(mPlayer.Duration))
                Return (seconds \ 60).ToString("00") & ":" & (seconds Mod 60).ToString("00")
            End Get
        End Property
    End Class
End Namespace
