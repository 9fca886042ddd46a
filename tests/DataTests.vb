' The shipped data tree (data/channelHD), as the start lays it into the working folder.
Public Class DataTests
    Inherits Harness

    <Fact>
    Public Sub SongscreenLoadReadsTheShippedTree()
        Dim failures As New List(Of Exception)
        Dim handler As System.Threading.ThreadExceptionEventHandler = Sub(s, e) failures.Add(e.Exception)
        AddHandler Application.ThreadException, handler
        Try
            Forms.Songscreen.Show()
        Finally
            RemoveHandler Application.ThreadException, handler
        End Try
        Assert.Empty(failures)
        Dim f As Songscreen = Forms.Songscreen
        Assert.Equal("0", f.ListBox47.Text)
        Assert.Equal("0", f.ListBox12.Text)
        ' A film time file holding no time: its slot never matches the clock.
        Assert.Equal("", f.Label2.Text)
    End Sub
End Class
