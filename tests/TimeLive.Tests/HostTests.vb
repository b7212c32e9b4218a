Public Class HostTests
    <Fact>
    Public Sub CronPageServesItsForm()
        Dim response = New Site().Get("Cron.aspx")
        Dim html = Site.Body(response)
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Assert.Contains("id=""form1""", html)
    End Sub
End Class
