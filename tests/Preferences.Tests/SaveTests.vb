' Save and Save & Close store the page's preference fields; refused input is not stored.
Public Class SaveTests

    ''' <summary>
    ''' Pairs alternating key and value arguments: Changes("A", "1", "B", "2") gives {A: 1, B: 2}.
    ''' An odd count would index past the end.
    ''' </summary>
    Private Shared Function Changes(ParamArray pairs As String()) As Dictionary(Of String, String)
        Dim fields As New Dictionary(Of String, String)
        For i As Integer = 0 To pairs.Length - 1 Step 2
            fields(pairs(i)) = pairs(i + 1)
        Next
        Return fields
    End Function

    <Fact>
    Public Sub SaveStoresEveryFieldAndGetShowsThem()
        Dim page As New PageClient()
        page.Get()
        page.PostBack("SaveButton", "", Changes("AuthenticationOption", "OneTimePasswordSettings", "MobileHomePage", "P",
            "MobileMaxRecords", "25", "MobileAccessPin", "1234", "TOTPClockDrift", "2", "TOTPTimeStep", "30",
            "BEAutoLogoutAfterClose", "True", "BEAutoLogoutIdle", "15"))

        ' A new client has no session cookie, so the values it reads back must come from what Save
        ' stored rather than from the first client's session.
        Dim fresh As New PageClient()
        fresh.Get()
        Dim fields As Dictionary(Of String, String) = fresh.FormFields()
        Assert.Equal("OneTimePasswordSettings", fields("AuthenticationOption"))
        Assert.Equal("P", fields("MobileHomePage"))
        Assert.Equal("25", fields("MobileMaxRecords"))
        Assert.Equal("1234", fields("MobileAccessPin"))
        Assert.Equal("2", fields("TOTPClockDrift"))
        Assert.Equal("30", fields("TOTPTimeStep"))
        Assert.Equal("True", fields("BEAutoLogoutAfterClose"))
        Assert.Equal("15", fields("BEAutoLogoutIdle"))
        ' The store holds every user's keys and PINs: the host does not serve it.
        Using client As New Net.Http.HttpClient()
            Assert.Equal(Net.HttpStatusCode.NotFound, client.GetAsync(PageClient.BaseUrl & "/App_Data/Preferences.xml").Result.StatusCode)
        End Using
    End Sub

    <Fact>
    Public Sub RefusedValueShowsItsMessageAndStoresNothing()
        Dim page As New PageClient()
        page.Get()
        ' The first save stores 40 and 5. The second pairs the refused "abc" with a valid idle
        ' value of 6. The later check that 5 is still stored shows the whole save was refused, not
        ' only the bad field.
        page.PostBack("SaveButton", "", Changes("MobileMaxRecords", "40", "BEAutoLogoutIdle", "5"))
        page.PostBack("SaveButton", "", Changes("MobileMaxRecords", "abc", "BEAutoLogoutIdle", "6"))
        Assert.Contains("Please enter a positive integer value for the number of search records to return", page.Html)

        Dim fresh As New PageClient()
        fresh.Get()
        Assert.Equal("40", fresh.FormFields()("MobileMaxRecords"))
        Assert.Equal("5", fresh.FormFields()("BEAutoLogoutIdle"))
    End Sub

    <Fact>
    Public Sub SaveAndCloseStoresAndRedirectsToTheRoot()
        Dim page As New PageClient()
        page.Get()
        page.PostBack("SaveCloseButton", "", Changes("MobileMaxRecords", "77"))
        ' The 302 is visible only because PageClient does not follow redirects. Its Location must
        ' be exactly "/".
        Assert.Equal(302, CInt(page.Response.StatusCode))
        Assert.Equal("/", page.Response.Headers.Location.OriginalString)
        Dim fresh As New PageClient()
        fresh.Get()
        Assert.Equal("77", fresh.FormFields()("MobileMaxRecords"))
    End Sub

End Class
