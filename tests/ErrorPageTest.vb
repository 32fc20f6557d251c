''' <summary>
''' Requests a missing page from a local server, blocking on Result, and expects the error page's
''' Label2 to show that path.
''' </summary>
Public Class ErrorPageTest
    <Fact>
    Public Sub FailedRequestEndsOnErrorPageNamingItsPath()
        Dim page = New HttpClient().GetStringAsync("http://127.0.0.1:8080/missing.aspx").Result
        Assert.Contains("<span id=""Label2"">/missing.aspx</span>", page)
    End Sub
End Class
