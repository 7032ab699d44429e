' Opening the page and switching its tabs, through HTTP against the started host.
Public Class PageTests

    <Fact>
    Public Sub GetShowsTheFormTabsButtonsAndHeadScript()
        Dim page As New PageClient()
        Dim html As String = page.Get()
        Assert.Equal(200, CInt(page.Response.StatusCode))
        Assert.Contains("<form method=""post"" action=""Default.aspx"" id=""form1"">", html)
        For Each tab As String In New String() {"Home", "Remote Session Launcher", "Miscellaneous", "Color Theme", "Authentication Options", "Mobile Access", "Browser Extension"}
            Assert.Matches(">" & tab & "</a>", html)
        Next
        Assert.Contains(">Save</a>", html)
        Assert.Contains(">Save & Close</a>", html)
        Assert.Contains("function checkPageValid()", html)
        ' \s* allows whitespace before AuthenticationOption inside the quoted argument to $.trim.
        Assert.Matches("getElementById\(\$\.trim\('\s*AuthenticationOption'\)\)", html)
    End Sub

    <Fact>
    Public Sub TabPostBackShowsThatTabsPageView()
        Dim page As New PageClient()
        page.Get()
        ' Element returns only the opening tag, so the display style is read from the page view's
        ' own tag.
        Assert.Contains("display:block", page.Element("HomePage"))
        ' Argument 5 is a zero-based tab index: Home is 0, Remote Session Launcher 1,
        ' Miscellaneous 2, Color Theme 3, Authentication Options 4, Mobile Access 5.
        page.PostBack("RadTabStrip1", "5")
        Assert.Contains("display:block", page.Element("MobileAccessPage"))
        Assert.Contains("display:none", page.Element("HomePage"))
        Assert.Contains("rtsSelected"">Mobile Access<", page.Html)
    End Sub

End Class
