Imports System.Net.Http
Imports Xunit

' Talks to the site that `bash start test` serves, as a browser does.
Public Class ImportSuccessTests
    Const Page = "http://127.0.0.1:8080/importsuccess.aspx"
    Private ReadOnly Client As New HttpClient()

    <Fact>
    Public Sub ShowsTheCountFromTheAddress()
        Dim html = Client.GetStringAsync(Page & "?Successes=12").Result
        Assert.Contains("all '12' records were successfully added to", html)
    End Sub
End Class
