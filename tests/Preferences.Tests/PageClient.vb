' Drives the Preferences page over HTTP the way a browser would. Get and PostBack both go through
' Send, which stores the reply in Response and its body in Html. FormFields, Element and Attribute
' then read whatever Html currently holds, so a page must be fetched before any of them is useful.
' Each instance keeps its own cookie container, so separate instances act as separate sessions.
Imports System.Net
Imports System.Net.Http

' A browser's part of the Preferences page: GETs it, keeps the session cookie, and posts the form back
' with every field a browser would send (hidden state, texts, checked radios, selected options).
Public Class PageClient
    Public Shared ReadOnly BaseUrl As String = If(Environment.GetEnvironmentVariable("PREFERENCES_URL"), "http://127.0.0.1:8080")
    Public Shared ReadOnly PageUrl As String = BaseUrl & "/preferences/Default.aspx"
    ' The host's store, which the tests' host (./test) starts empty.
    Public Shared ReadOnly StorePath As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "src", "App_Data", "Preferences.xml")
    Private ReadOnly _client As HttpClient
    Public Property Html As String
    Public Property Response As HttpResponseMessage

    Public Sub New()
        ' Redirects are not followed, so a test can check a 302 and its Location itself. The
        ' cookie container carries the session cookie across this instance's requests.
        _client = New HttpClient(New HttpClientHandler() With {.CookieContainer = New CookieContainer(), .AllowAutoRedirect = False})
    End Sub

    Public Function [Get]() As String
        Return Send(New HttpRequestMessage(HttpMethod.Get, PageUrl))
    End Function

    ' Posts the form back as __doPostBack(target, argument) does, with the given fields changed.
    Public Function PostBack(target As String, Optional argument As String = "", Optional changes As Dictionary(Of String, String) = Nothing) As String
        ' Starts from what the current Html would submit, so Get must come first. Changes then
        ' override or add fields: for example, changes {MobileMaxRecords: 25} replaces only that
        ' value.
        Dim fields As Dictionary(Of String, String) = FormFields()
        fields("__EVENTTARGET") = target
        fields("__EVENTARGUMENT") = argument
        If changes IsNot Nothing Then
            For Each change In changes
                fields(change.Key) = change.Value
            Next
        End If
        Dim request As New HttpRequestMessage(HttpMethod.Post, PageUrl)
        request.Content = New FormUrlEncodedContent(fields)
        Return Send(request)
    End Function

    Public Function FormFields() As Dictionary(Of String, String)
        Dim fields As New Dictionary(Of String, String)
        For Each input As Match In Regex.Matches(Html, "<input[^>]*>")
            Dim name As String = Attribute(input.Value, "name")
            Dim type As String = Attribute(input.Value, "type")
            ' Unnamed inputs are skipped, and so are radios and checkboxes without a checked
            ' attribute, since a browser sends only checked ones. An input with no value attribute
            ' is sent as an empty string.
            If name Is Nothing OrElse ((type = "radio" OrElse type = "checkbox") AndAlso Not input.Value.Contains("checked=")) Then Continue For
            fields(name) = If(Attribute(input.Value, "value"), "")
        Next
        For Each selectMatch As Match In Regex.Matches(Html, "<select[^>]*>(.*?)</select>", RegexOptions.Singleline)
            Dim options As MatchCollection = Regex.Matches(selectMatch.Groups(1).Value, "<option[^>]*>")
            ' A select with no selected option sends its first option, as a browser does. Because
            ' options(0) is read, each select needs at least one option.
            Dim chosen As String = options(0).Value
            For Each optionMatch As Match In options
                If optionMatch.Value.Contains("selected=") Then chosen = optionMatch.Value
            Next
            fields(Attribute(selectMatch.Value, "name")) = Attribute(chosen, "value")
        Next
        Return fields
    End Function

    ' The opening tag of the element with this id.
    Public Function Element(id As String) As String
        ' The id goes into the pattern unescaped, so it must hold no regex metacharacters. The
        ' result is an empty string when no tag matches.
        Return Regex.Match(Html, "<[a-z]+ [^>]*id=""" & id & """[^>]*>").Value
    End Function

    Public Shared Function Attribute(tag As String, name As String) As String
        ' The leading \s keeps a lookup of "name" from matching inside "data-name". Only
        ' double-quoted values are read. The result is Nothing when the attribute is absent;
        ' otherwise entities are decoded, so &amp; becomes &.
        Dim found As Match = Regex.Match(tag, "\s" & name & "=""([^""]*)""")
        Return If(found.Success, WebUtility.HtmlDecode(found.Groups(1).Value), Nothing)
    End Function

    Private Function Send(request As HttpRequestMessage) As String
        ' Blocks on .Result. A non-success status such as 302 or 404 is stored in Response rather
        ' than thrown.
        Response = _client.SendAsync(request).Result
        Html = Response.Content.ReadAsStringAsync().Result
        Return Html
    End Function
End Class
