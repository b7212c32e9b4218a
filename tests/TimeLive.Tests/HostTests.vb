Public Class HostTests
    <Fact>
    Public Sub CronPageServesItsForm()
        Dim response = New Site().Get("Cron.aspx")
        Dim html = Site.Body(response)
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Assert.Contains("id=""form1""", html)
        ' Global's start hands App_Browsers' page adapter to the host: the page state stays in the session.
        Assert.Contains("name=""__SESSIONVIEWSTATE""", html)
    End Sub
End Class
