' The browser extension's URLs: Add, the grid's list and pages, the row menu's Delete.
Public Class UrlTests

    ' Each test starts from an empty store, so that the URLs it adds are on the grid's first page.
    Public Sub New()
        File.Delete(PageClient.StorePath)
    End Sub

    Private Shared Function Urls(page As PageClient) As List(Of String)
        Dim grid As String = Regex.Match(page.Html, "<table id=""RadGrid1"".*?</table>", RegexOptions.Singleline).Value
        Dim found As New List(Of String)
        For Each cell As Match In Regex.Matches(grid, "<td>\s*([^<\s]+)\s*</td>")
            found.Add(Net.WebUtility.HtmlDecode(cell.Groups(1).Value))
        Next
        Return found
    End Function

    ' The grid row that shows this URL, up to the URL; its first group is the row's ID.
    Private Shared Function RowOf(page As PageClient, url As String) As Match
        Return Regex.Match(page.Html, "<tr id=""RadGrid1_(i\d+)"">((?!</tr>).)*" & Regex.Escape(url), RegexOptions.Singleline)
    End Function

    ' The post target of the row menu on the row that shows this URL.
    Private Shared Function MenuOf(page As PageClient, url As String) As String
        Return "RadGrid1$" & RowOf(page, url).Groups(1).Value & "$RadMenu1"
    End Function

    Private Shared Sub Add(page As PageClient, url As String)
        page.PostBack("AddButton", "", New Dictionary(Of String, String) From {{"URL", url}})
    End Sub

    <Fact>
    Public Sub AddedUrlsAreListed()
        Dim page As New PageClient()
        page.Get()
        Add(page, "https://one.example/a?b=1&c=2")
        Add(page, "https://two.example/")
        Assert.Contains("https://one.example/a?b=1&c=2", Urls(page))
        Assert.Contains("https://two.example/", Urls(page))
        Assert.Equal("", page.FormFields()("URL"))
    End Sub

    <Fact>
    Public Sub EmptyUrlIsRefusedWithItsMessage()
        Dim page As New PageClient()
        page.Get()
        Dim before As Integer = Urls(page).Count
        Add(page, "")
        Assert.Contains("Please enter a URL to add", page.Html)
        Assert.Equal(before, Urls(page).Count)
    End Sub

    <Fact>
    Public Sub RowMenuDeletesOnlyThatRowsUrl()
        Dim page As New PageClient()
        page.Get()
        Add(page, "https://keep.example/")
        Add(page, "https://delete.example/")
        Assert.Contains("onGridMenuClicked1(this,a)", RowOf(page, "https://delete.example/").Value)
        page.PostBack(MenuOf(page, "https://delete.example/"), "0")
        Assert.DoesNotContain("https://delete.example/", Urls(page))
        Assert.Contains("https://keep.example/", Urls(page))

        Dim fresh As New PageClient()
        fresh.Get()
        Assert.DoesNotContain("https://delete.example/", Urls(fresh))
        Assert.Contains("https://keep.example/", Urls(fresh))
    End Sub

    ' A copy of the page from before another window's Delete (or the browser's Back) acts on the rows it shows.
    <Fact>
    Public Sub OlderCopyOfThePageActsOnTheRowsItShows()
        Dim page As New PageClient()
        page.Get()
        For i As Integer = 1 To 13
            Add(page, "https://row" & i.ToString() & ".example/")
        Next
        Dim older As New PageClient()
        older.Get()
        page.PostBack(MenuOf(page, "https://row1.example/"), "0")
        older.PostBack(MenuOf(older, "https://row2.example/"), "0")
        Assert.DoesNotContain("https://row2.example/", Urls(older))
        Assert.Contains("https://row3.example/", Urls(older))

        older.PostBack("RadGrid1", "Next")
        page.PostBack("RadGrid1", "Next")
        page.PostBack(MenuOf(page, "https://row13.example/"), "0")
        older.PostBack("RadGrid1", "Prev")
        Assert.Equal(Net.HttpStatusCode.OK, older.Response.StatusCode)
        Assert.Equal(10, Urls(older).Count)
    End Sub

    <Fact>
    Public Sub ElevenUrlsGiveASecondPage()
        Dim page As New PageClient()
        page.Get()
        For i As Integer = 1 To 11
            Add(page, "https://page" & i.ToString() & ".example/")
        Next
        Assert.Equal(10, Urls(page).Count)
        Assert.DoesNotContain("https://page11.example/", Urls(page))
        page.PostBack("RadGrid1", "Next")
        Assert.Contains("https://page11.example/", Urls(page))
        page.PostBack("RadGrid1", "Prev")
        Assert.Equal(10, Urls(page).Count)
        Assert.DoesNotContain("https://page11.example/", Urls(page))
    End Sub

End Class
