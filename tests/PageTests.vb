' Runs against the page as ./serve serves it: "./serve test".
Public Class PageTests
    ''' <summary>
    ''' Each test appends its own Successes value, either raw or already percent-encoded.
    ''' </summary>
    Private Const PageUrl = "http://127.0.0.1:8080/passwords/shared/bulkupdatesuccesstest.aspx?Successes="
    ''' <summary>
    ''' Redirects are not followed, so tests can assert the 302 and its Location header directly.
    ''' </summary>
    Private ReadOnly Client As New HttpClient(New HttpClientHandler With {.AllowAutoRedirect = False})

    <Fact>
    Public Sub ShowsTheResult()
        Dim html = Client.GetStringAsync(PageUrl & "12").Result
        Assert.Contains("Import Successful", html)
        Assert.Contains("all '12' records successfully passed", html)
    End Sub

    <Fact>
    Public Sub EncodesTheCountAndRefusesMarkup()
        ' %26 decodes to &, so the count 1&2 must appear HTML-encoded as 1&amp;2.
        Assert.Contains("all '1&amp;2' records", Client.GetStringAsync(PageUrl & "1%262").Result)
        ' The decoded value <b> must fail with a 500 rather than be rendered.
        Assert.Equal(HttpStatusCode.InternalServerError, Client.GetAsync(PageUrl & "%3Cb%3E").Result.StatusCode)
    End Sub

    <Fact>
    Public Sub ContinueGoesToThePasswordList()
        Dim html = Client.GetStringAsync(PageUrl & "3").Result
        ' __EVENTTARGET names the control whose Click handler the postback raises.
        Dim form As New Dictionary(Of String, String) From {{"__EVENTTARGET", "ContinueButton"}, {"__EVENTARGUMENT", ""}}
        ' Copies the rendered hidden state fields so the postback passes view state and event
        ' validation.
        For Each field As Match In Regex.Matches(html, "name=""(__VIEWSTATE|__EVENTVALIDATION)"" id=""\w+"" value=""([^""]*)""")
            form(field.Groups(1).Value) = field.Groups(2).Value
        Next
        Dim response = Client.PostAsync(PageUrl & "3", New FormUrlEncodedContent(form)).Result
        Assert.Equal(HttpStatusCode.Redirect, response.StatusCode)
        Assert.Equal("/passwords/default.aspx", response.Headers.Location.OriginalString)
    End Sub
End Class
