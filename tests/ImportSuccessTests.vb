Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports Xunit

' Talks to the site that `bash start test` serves, as a browser does.
Public Class ImportSuccessTests
    Const Page = "http://127.0.0.1:8080/importsuccess.aspx"
    ''' <summary>
    ''' Automatic redirects are off so the tests see the 302 and its Location header instead of the
    ''' page it points to.
    ''' </summary>
    Private ReadOnly Client As New HttpClient(New HttpClientHandler With {.AllowAutoRedirect = False})

    <Fact>
    Public Sub ShowsTheCountFromTheAddress()
        Dim html = Client.GetStringAsync(Page & "?Successes=12").Result
        Assert.Contains("all '12' records were successfully added to", html)
    End Sub

    ' Posts back as the Continue link does, with the page's hidden fields and cookie.
    Private Function ClickContinue(alterViewState As Boolean) As HttpResponseMessage
        Dim form As New Dictionary(Of String, String)
        ' A fresh GET supplies the hidden fields whose names start with two underscores, such as
        ' __VIEWSTATE; their values are HTML-decoded because the page encodes them as attributes.
        For Each m As Match In Regex.Matches(Client.GetStringAsync(Page).Result, "name=""(__\w+)"" id=""\w+"" value=""([^""]*)""")
            form(m.Groups(1).Value) = WebUtility.HtmlDecode(m.Groups(2).Value)
        Next
        ' __EVENTTARGET tells the page which control raised the postback.
        form("__EVENTTARGET") = "ContinueButton"
        Dim viewState = form("__VIEWSTATE")
        ' Swaps only the first character, so "A..." becomes "B..." and anything else becomes
        ' "A...", keeping the length while changing the content.
        If alterViewState Then form("__VIEWSTATE") = If(viewState(0) = "A"c, "B", "A") & viewState.Substring(1)
        Return Client.PostAsync(Page, New FormUrlEncodedContent(form)).Result
    End Function

    <Fact>
    Public Sub ContinueGoesBackToUserAccounts()
        Dim response = ClickContinue(False)
        ' Found is the 302 redirect status.
        Assert.Equal(HttpStatusCode.Found, response.StatusCode)
        Assert.EndsWith("default.aspx", response.Headers.Location.ToString())
    End Sub

    <Fact>
    Public Sub AnAlteredViewStateIsRefused()
        Dim response = ClickContinue(True)
        ' A tampered view state must fail with a server error and no redirect.
        Assert.Equal(HttpStatusCode.InternalServerError, response.StatusCode)
        Assert.Null(response.Headers.Location)
    End Sub
End Class
