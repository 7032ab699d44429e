' The browser extension's URLs: Add, the grid's list and pages, the row menu's Delete.
Public Class UrlTests

    Private Shared Function Urls(page As PageClient) As List(Of String)
        Dim grid As String = Regex.Match(page.Html, "<table id=""RadGrid1"".*?</table>", RegexOptions.Singleline).Value
        Dim found As New List(Of String)
        For Each cell As Match In Regex.Matches(grid, "<td>\s*([^<\s]+)\s*</td>")
            found.Add(Net.WebUtility.HtmlDecode(cell.Groups(1).Value))
        Next
        Return found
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
        Dim row As Match = Regex.Match(page.Html, "<tr id=""RadGrid1_(i\d+)"">((?!</tr>).)*https://delete\.example/", RegexOptions.Singleline)
        Assert.Contains("onGridMenuClicked1(this,a)", row.Value)
        page.PostBack("RadGrid1$" & row.Groups(1).Value & "$RadMenu1", "0")
        Assert.DoesNotContain("https://delete.example/", Urls(page))
        Assert.Contains("https://keep.example/", Urls(page))

        Dim fresh As New PageClient()
        fresh.Get()
        Assert.DoesNotContain("https://delete.example/", Urls(fresh))
        Assert.Contains("https://keep.example/", Urls(fresh))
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
