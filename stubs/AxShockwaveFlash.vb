' Stand-in for the Shockwave Flash ActiveX control (AxShockwaveFlashObjects), which can't be had here.
' It draws nothing: it reads the frame count and rate from the SWF file's header and, while playing,
' steps CurrentFrame one frame at a time as the clock passes.
Imports System.ComponentModel
Imports System.IO
Imports System.IO.Compression

Namespace Global.AxShockwaveFlashObjects
    Public Class AxShockwaveFlash
        Inherits Control
        Implements ISupportInitialize

        Private mMovie As String = ""
        Private mFrames As Integer
        Private mRate As Double
        Private mFrame As Integer
        Private ReadOnly mClock As New Stopwatch()
        Public Property OcxState As AxHost.State

        Public Property Movie As String
            Get
                Return mMovie
            End Get
            Set(ByVal value As String)
                mMovie = value
                mClock.Reset()
                mFrame = 0
                mFrames = 0
                mRate = 0
                If Not String.IsNullOrEmpty(value) Then ReadHeader(value)
            End Set
        End Property

        Public ReadOnly Property TotalFrames As Integer
            Get
                Return mFrames
            End Get
        End Property

        Public Sub Play()
            If mFrames > 0 Then mClock.Restart()
        End Sub

        Public Function CurrentFrame() As Integer
            If mClock.IsRunning AndAlso mFrame < mFrames - 1 AndAlso mClock.Elapsed.TotalSeconds * mRate >= mFrame + 1 Then
                mFrame += 1
            End If
            Return mFrame
        End Function

        ' SWF header: "FWS" (or "CWS", zlib after the first 8 bytes), then a bit-packed frame rectangle,
        ' the frame rate (8.8 fixed point) and the frame count.
        Private Sub ReadHeader(ByVal path As String)
            Try
                Using f As FileStream = File.OpenRead(path)
                    Dim head(7) As Byte
                    If f.Read(head, 0, 8) < 8 Then Return
                    Dim body As Stream = f
                    If head(0) = AscW("C"c) Then
                        f.Seek(2, SeekOrigin.Current)
                        body = New DeflateStream(f, CompressionMode.Decompress)
                    ElseIf head(0) <> AscW("F"c) Then
                        Return
                    End If
                    Dim rest(31) As Byte
                    Dim count As Integer = 0
                    While count < rest.Length
                        Dim n As Integer = body.Read(rest, count, rest.Length - count)
                        If n = 0 Then Exit While
                        count += n
                    End While
                    Dim rectBits As Integer = 5 + 4 * (rest(0) >> 3)
                    Dim at As Integer = (rectBits + 7) \ 8
                    If at + 4 > count Then Return
                    mRate = rest(at + 1) + rest(at) / 256.0
                    mFrames = rest(at + 2) Or (CInt(rest(at + 3)) << 8)
                End Using
            Catch ex As Exception
                mFrames = 0
            End Try
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
