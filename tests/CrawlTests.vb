Imports Mono.Data.Sqlite

Public Class CrawlTests
    Inherits Harness

    ' Inserts records into tblContacts of a crawler database as the settings forms' Save writes them:
    ' FirstName banner, Surname its height, Address1/Address2 company clip and top, Address3/Postcode
    ' crawl picture and top, Phone/Email left logo and left, ex1/ex2 right logo and left, ex3-ex5 width,
    ' height, left, ex6 speed, ex7 banner left, ex8 auto position, ex9 step interval, ex10 motion style,
    ' ex11 transparency ("0" = no medium).
    Private Sub Insert(ByVal db As String, ByVal ParamArray rows As String()())
        Dim names As String() = {"FirstName", "Surname", "Address1", "Address2", "Address3", "Postcode", "Phone", "Email", "ex1", "ex2", "ex3", "ex4", "ex5", "ex6", "ex7", "ex8", "ex9", "ex10", "ex11"}
        Using con As New SqliteConnection("Data Source=" & Data("Data\" & db))
            con.Open()
            For Each row As String() In rows
                Using cmd As New SqliteCommand("insert into tblContacts (" & String.Join(", ", names) & ") values (" & String.Join(", ", names.Select(Function(n) "@" & n)) & ")", con)
                    For i As Integer = 0 To names.Length - 1
                        cmd.Parameters.AddWithValue("@" & names(i), row(i))
                    Next
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ' A crawl picture of the given width.
    Private Function Picture(ByVal name As String, ByVal width As Integer) As String
        Dim file As String = Path.Combine(Work, name)
        Using b As New Drawing.Bitmap(width, 70)
            b.Save(file, Drawing.Imaging.ImageFormat.Png)
        End Using
        Return file
    End Function

    ' A scrolling crawl record: picture, top 70, canvas 1280 x 140, speed 6 px per 10 ms, placed from the
    ' crawlpos files (auto position off).
    Private Function CrawlRecord(ByVal picture As String) As String()
        Return {"0", "140", "0", "0", picture, "70", "0", "0", "0", "1122", "1280", "140", "0", "6", "0", "0", "10", "0", "1"}
    End Function

    ' Steps the crawl timer until the picture has left the screen.
    Private Shared Function Scroll(ByVal timer As System.Windows.Forms.Timer) As Boolean
        For i As Integer = 1 To 1000
            If Not timer.Enabled Then Return True
            Tick(timer)
        Next
        Return False
    End Function

    <Fact>
    Public Sub Crawl1PlaysTheNextRecordAfterTheFirstAndSavesItsPosition()
        Dim first As String = Picture("first.png", 200), second As String = Picture("second.png", 300)
        Insert("AddressBook.mdb", CrawlRecord(first), CrawlRecord(second))
        File.WriteAllText(Data("crawlpos\crawlposT1.txt"), "578")
        Dim form As crawl1 = Forms.crawl1
        form.Show()
        Tick(form.Timer8)
        Tick(form.Timer5)
        Assert.Equal(first, form.txtsc.Text)
        Assert.True(form.Timer3.Enabled)
        ' The picture enters from the right edge of the canvas.
        Assert.Equal(form.Width, form.Pic.Left)
        Tick(form.Timer15)
        Assert.Equal("1", File.ReadAllText(Data("data\datapos.txt")).Trim())
        Assert.True(Scroll(form.Timer3))
        Tick(form.Timer6)
        Tick(form.Timer5)
        Assert.Equal(second, form.txtsc.Text)
        Assert.True(form.Timer3.Enabled)
        Assert.Equal(578, form.Top)
        Tick(form.Timer15)
        Assert.Equal("2", File.ReadAllText(Data("data\datapos.txt")).Trim())
    End Sub

    <Fact>
    Public Sub Crawl2PlaysTheNextBannerAfterTheFirstEndsAndSavesItsPosition()
        Dim first As String = Wave("first.wav", 0.3), second As String = Wave("second.wav", 0.3)
        Dim banner As Func(Of String, String()) = Function(medium) New String() {medium, "140", "0", "0", "0", "70", "0", "0", "0", "1122", "1280", "140", "0", "6", "0", "0", "10", "0", "1"}
        Insert("crawl2.mdb", banner(first), banner(second))
        File.WriteAllText(Data("crawlpos2\crawlposT1.txt"), "578")
        Dim form As crawl2 = Forms.crawl2
        form.Show()
        Tick(form.Timer8)
        Tick(form.Timer5)
        Assert.Equal(first, form.banner.URL)
        Assert.True(form.Timer2.Enabled)
        Tick(form.Timer15)
        Assert.Equal("1", File.ReadAllText(Data("data\datapos2.txt")).Trim())
        Assert.True(PumpUntil(Function() form.banner.playState = WMPLib.WMPPlayState.wmppsStopped, 5))
        form.Timer2.Enabled = False
        Tick(form.Timer2)
        Tick(form.Timer6)
        Tick(form.Timer5)
        Assert.Equal(second, form.banner.URL)
        Assert.Equal(578, form.Top)
        Tick(form.Timer15)
        Assert.Equal("2", File.ReadAllText(Data("data\datapos2.txt")).Trim())
    End Sub

    <Fact>
    Public Sub Crawl2PlaysItsOnlyBannerAgain()
        Dim only As String = Wave("only.wav", 0.3)
        Insert("crawl2.mdb", New String() {only, "140", "0", "0", "0", "70", "0", "0", "0", "1122", "1280", "140", "0", "6", "0", "0", "10", "0", "1"})
        Dim form As crawl2 = Forms.crawl2
        form.Show()
        Tick(form.Timer8)
        Tick(form.Timer5)
        Assert.True(PumpUntil(Function() form.banner.playState = WMPLib.WMPPlayState.wmppsStopped, 5))
        form.Timer2.Enabled = False
        Tick(form.Timer2)
        Tick(form.Timer6)
        Tick(form.Timer7)
        Assert.True(form.Timer5.Enabled)
        Tick(form.Timer5)
        Assert.Equal(only, form.banner.URL)
        Assert.True(form.Timer2.Enabled)
    End Sub

    <Fact>
    Public Sub Crawl4PlaysTheNextRecordWithItsLogosInPlace()
        Dim left As String = Wave("left.wav", 1), right As String = Wave("right.wav", 1)
        Dim first As String() = CrawlRecord(Picture("first.png", 200)), second As String() = CrawlRecord(Picture("second.png", 300))
        second(6) = left : second(7) = "100" : second(8) = right : second(9) = "1000"
        Insert("crawl4.mdb", first, second)
        Dim form As crawl4 = Forms.crawl4
        form.Show()
        Tick(form.Timer8)
        Tick(form.Timer5)
        Assert.Equal(first(4), form.txtsc.Text)
        Tick(form.Timer15)
        Assert.Equal("1", File.ReadAllText(Data("data\datapos4.txt")).Trim())
        Assert.True(Scroll(form.Timer3))
        Tick(form.Timer6)
        Tick(form.Timer5)
        Assert.Equal(second(4), form.txtsc.Text)
        Assert.True(form.AxWindowsMediaPlayer2.Visible)
        Assert.Equal(New Object() {left, 100}, New Object() {form.AxWindowsMediaPlayer2.URL, form.AxWindowsMediaPlayer2.Left})
        Assert.True(form.AxWindowsMediaPlayer3.Visible)
        Assert.Equal(New Object() {right, 1000}, New Object() {form.AxWindowsMediaPlayer3.URL, form.AxWindowsMediaPlayer3.Left})
        Tick(form.Timer15)
        Assert.Equal("2", File.ReadAllText(Data("data\datapos4.txt")).Trim())
    End Sub

    <Fact>
    Public Sub Crawl3PlaysTheNextRecordAndAfterTheLastComesBackToTheFirstAfterItsRollingTime()
        Dim first As String = Picture("first.png", 200), second As String = Picture("second.png", 300)
        Insert("crawl3.mdb", CrawlRecord(first), CrawlRecord(second))
        Dim form As crawl3 = Forms.crawl3
        form.Show()
        Tick(form.Timer12)
        Tick(form.Timer5)
        Assert.Equal(first, form.txtsc.Text)
        Assert.True(Scroll(form.Timer3))
        Tick(form.Timer6)
        Tick(form.Timer5)
        Assert.Equal(second, form.txtsc.Text)
        Assert.Equal("2", form.Label9.Text)
        Assert.True(Scroll(form.Timer3))
        Tick(form.Timer6)
        Tick(form.Timer14)
        Assert.Equal(1000, form.Top)
        For i As Integer = 1 To CInt(form.Label22.Text)
            Tick(form.Timer15)
        Next
        Assert.Equal(0, form.Top)
        Tick(form.Timer7)
        Tick(form.Timer5)
        Assert.Equal(first, form.txtsc.Text)
    End Sub

    <Fact>
    Public Sub Crawl4SaveAddsARecordItsLastButtonShows()
        Dim banner As String = Wave("banner.wav", 1)
        Insert("crawl4.mdb", CrawlRecord(Picture("first.png", 200)))
        Dim form As crawl4 = Forms.crawl4
        form.Show()
        Raise(form.btnAddNew1)
        form.txtbn.Text = banner
        Raise(form.btnComit)
        Raise(form.Button10)
        Assert.Equal(banner, form.txtbn.Text)
        Assert.Equal("1", form.txttrans.Text)
    End Sub

    <Fact>
    Public Sub Crawl4DeleteRemovesTheRecordFromItsOwnDatabase()
        Insert("crawl4.mdb", CrawlRecord(Picture("first.png", 200)), CrawlRecord(Picture("second.png", 300)))
        Dim form As crawl4 = Forms.crawl4
        form.Show()
        Raise(form.btnDelete)
        Using con As New SqliteConnection("Data Source=" & Data("Data\crawl4.mdb"))
            con.Open()
            Assert.Equal(1L, New SqliteCommand("select count(*) from tblContacts", con).ExecuteScalar())
        End Using
        Assert.Equal("1", form.Label10.Text)
    End Sub
End Class
