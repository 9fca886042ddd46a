Imports Mono.Data.Sqlite

' The crawler settings forms: records added, edited and deleted through the OleDb stand-in (SQLite
' files laid down by the start), and the position files the tickers are placed from.
Public Class CrawlerSettingsTests
    Inherits Harness

    ' One tblContacts row in the forms' column order (FirstName .. ex11, Notes left out), with the
    ' defaults the forms' Add button gives and the banner path in FirstName.
    Private Shared Function Row(ByVal banner As String) As String()
        Return New String() {banner, "0", "0", "0", "0", "70", "0", "0", "0", "867", "1024", "140", "0", "6", "0", "0", "10", "0", "1"}
    End Function

    Private Sub Seed(ByVal db As String, ByVal ParamArray rows()() As String)
        Using con As New SqliteConnection("Data Source=" & Data("Data\" & db))
            con.Open()
            For Each r As String() In rows
                Using cmd As New SqliteCommand("insert into tblContacts (FirstName, Surname, Address1, Address2, Address3, Postcode, Phone, Email, ex1, ex2, ex3, ex4, ex5, ex6, ex7, ex8, ex9, ex10, ex11) values (" & String.Join(", ", Enumerable.Range(0, 19).Select(Function(i) "@p" & i)) & ")", con)
                    For i As Integer = 0 To 18
                        cmd.Parameters.AddWithValue("@p" & i, r(i))
                    Next
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ' The banner paths (FirstName), or another column, of the database's rows in key order (Nothing for null).
    Private Function Banners(ByVal db As String, Optional ByVal column As String = "FirstName") As List(Of String)
        Dim list As New List(Of String)
        Using con As New SqliteConnection("Data Source=" & Data("Data\" & db))
            con.Open()
            Using cmd As New SqliteCommand("select " & column & " from tblContacts order by ID", con)
                Using r As SqliteDataReader = cmd.ExecuteReader()
                    While r.Read()
                        list.Add(If(r.IsDBNull(0), Nothing, r.GetString(0)))
                    End While
                End Using
            End Using
        End Using
        Return list
    End Function

    ' A Flash movie header (uncompressed SWF) of the given frame count at 60 frames a second.
    Private Function Swf(ByVal name As String, ByVal frames As Byte) As String
        Dim file As String = Path.Combine(Work, name)
        System.IO.File.WriteAllBytes(file, New Byte() {70, 87, 83, 10, 21, 0, 0, 0, 0, 0, 60, frames, 0, 0, 0, 0, 0, 0, 0, 0, 0})
        Return file
    End Function

    <Fact>
    Public Sub Crawlsettings1SaveAddsARecordTheReopenedFormShows()
        Dim clip As String = Wave("banner.wav", 1)
        Dim form As Crawlsettings1 = Forms.Crawlsettings1
        form.Show()
        Raise(form.btnAddNew1)
        form.txtbn.Text = clip
        Raise(form.btnComit)
        Assert.Contains("New File added Succesfully", Messages)
        form.Close()
        Forms.Crawlsettings1 = Nothing

        Dim again As Crawlsettings1 = Forms.Crawlsettings1
        again.Show()
        Assert.Equal("1", again.Label10.Text)
        Assert.Equal(clip, again.txtbn.Text)
    End Sub

    <Fact>
    Public Sub Crawlsettings1ASavedRecordCanBeUpdatedInTheSameSession()
        Dim clip As String = Wave("banner.wav", 1), other As String = Wave("other.wav", 1)
        Dim form As Crawlsettings1 = Forms.Crawlsettings1
        form.Show()
        Raise(form.btnAddNew1)
        form.txtbn.Text = clip
        Raise(form.btnComit)
        Raise(form.btnedit)
        form.txtbn.Text = other
        Raise(form.btnUpdate)
        Assert.Equal(New String() {other}, Banners("AddressBook.mdb").ToArray())
    End Sub

    ' The hidden two-box editor of the crawl windows: the boxes give the banner (column 1) and the company
    ' name (column 3), the shown fields the rest; a committed record can be updated, shown and deleted.
    <Fact>
    Public Sub Crawl3TwoBoxCommitThenUpdateKeepsEachBoxInItsColumn()
        Dim banner As String = Wave("banner.wav", 1), company As String = Wave("company.wav", 1)
        Dim form As crawl3 = Forms.crawl3
        form.Show()
        Raise(form.btnAddNew2)
        form.txtbn1.Text = banner
        form.txtcn2.Text = "first"
        Raise(form.btnCommit2)
        form.txtcn2.Text = company
        Raise(form.btnUpdate2)
        Assert.Equal(New String() {banner, "0", company, "1"}, {"FirstName", "Surname", "Address1", "ex11"}.Select(Function(c) Banners("crawl3.mdb", c).Single()).ToArray())
        form.Close()
        Forms.crawl3 = Nothing
        Dim again As crawl3 = Forms.crawl3
        again.Show()
        Assert.Equal(company, again.txtcn.Text)
    End Sub

    <Fact>
    Public Sub Crawl2TwoBoxEditorOnAnEmptyTable()
        Dim form As crawl2 = Forms.crawl2
        form.Show()
        Raise(form.btnUpdate2)
        Assert.Contains("No More Rows", Messages)
        Raise(form.btnAddNew2)
        form.txtcn2.Text = "company"
        Raise(form.btnCommit2)
        Raise(form.cancel)
        Assert.Equal("company", form.txtcn.Text)
        Raise(form.btnDelete2)
        Assert.Empty(Banners("crawl2.mdb"))
    End Sub

    <Fact>
    Public Sub Crawlsettings1UpdateChangesTheShownRecord()
        Seed("AddressBook.mdb", Row("0"), Row("0"))
        Dim clip As String = Wave("banner.wav", 1)
        Dim form As Crawlsettings1 = Forms.Crawlsettings1
        form.Show()
        Raise(form.Button8)
        Raise(form.btnedit)
        form.txtbn.Text = clip
        Raise(form.btnUpdate)
        Assert.Contains("Data updated", Messages)
        Assert.Equal(New String() {"0", clip}, Banners("AddressBook.mdb").ToArray())
    End Sub

    <Fact>
    Public Sub Crawlsettings1DeleteRemovesTheShownRecord()
        Dim clip As String = Wave("banner.wav", 1)
        Seed("AddressBook.mdb", Row(clip), Row("0"))
        Dim form As Crawlsettings1 = Forms.Crawlsettings1
        form.Show()
        Raise(form.btnDelete)
        Assert.Equal(New String() {"0"}, Banners("AddressBook.mdb").ToArray())
        Assert.Equal("1", form.Label10.Text)
    End Sub

    <Fact>
    Public Sub CrawlersettingsBannerFromLsizebnsetIsSavedAsANewRecord()
        Dim form As Crawlersettings = Forms.Crawlersettings
        form.Show()
        Raise(form.btnAddNew1)
        Raise(form.btnBN)
        Assert.True(Forms.Lsizebnset.Visible)
        Forms.Lsizebnset.TextBox1.Text = Data("Lsizebanner\ad.swf")
        Raise(Forms.Lsizebnset.Button4)
        Assert.False(Forms.Lsizebnset.Visible)
        Assert.Equal(Data("Lsizebanner\ad.swf"), form.txtbn.Text)
        Raise(form.btnComit)
        Assert.Equal(New String() {Data("Lsizebanner\ad.swf")}, Banners("AddressBook.mdb").ToArray())
    End Sub

    <Fact>
    Public Sub CrawlersettingsViewEndsEachFlashBannerAndPlaysTheNextRecord()
        Dim second As String = Swf("b.swf", 6)
        Seed("AddressBook.mdb", Row(Swf("a.swf", 6)), Row(second))
        Dim form As Crawlersettings = Forms.Crawlersettings
        form.Show()
        Raise(form.Button19)
        Assert.True(PumpUntil(Function() form.Label9.Text = "2", 5))
        Assert.Equal(second, form.banner.Movie)
        Raise(form.Button18)
    End Sub

    <Fact>
    Public Sub Crawlsettings1PositionSaveWritesTheCrawlposFiles()
        Dim form As Crawlsettings1 = Forms.Crawlsettings1
        form.Show()
        form.TextBox2.Text = "100"
        form.TextBox3.Text = "600"
        Raise(form.Button22)
        Assert.Equal(New String() {"100"}, File.ReadAllLines(Data("crawlpos\crawlposL1.txt")))
        Assert.Equal(New String() {"600"}, File.ReadAllLines(Data("crawlpos\crawlposT1.txt")))
    End Sub

    <Fact>
    Public Sub Crawlsettings2SaveAddsARecord()
        Dim clip As String = Wave("banner.wav", 1)
        Dim form As Crawlsettings2 = Forms.Crawlsettings2
        form.Show()
        Raise(form.btnAddNew1)
        form.txtbn.Text = clip
        Raise(form.btnComit)
        Assert.Equal(New String() {clip}, Banners("crawl2.mdb").ToArray())
    End Sub

    <Fact>
    Public Sub Crawlsettings3SaveAddsARecord()
        Dim clip As String = Wave("banner.wav", 1)
        Dim form As Crawlsettings3 = Forms.Crawlsettings3
        form.Show()
        Raise(form.btnAddNew1)
        form.txtbn.Text = clip
        Raise(form.btnComit)
        Assert.Equal(New String() {clip}, Banners("crawl3.mdb").ToArray())
    End Sub

    <Fact>
    Public Sub Crawlsettings4SaveAddsARecord()
        Dim clip As String = Wave("banner.wav", 1)
        Dim form As Crawlsettings4 = Forms.Crawlsettings4
        form.Show()
        Raise(form.btnAddNew1)
        form.txtbn.Text = clip
        Raise(form.btnComit)
        Assert.Equal(New String() {clip}, Banners("crawl4.mdb").ToArray())
    End Sub
End Class
