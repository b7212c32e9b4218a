''' <summary>
''' The running site that .ci/run and ./run.sh test start (SITE_URL), reached over HTTP with a cookie jar,
''' as a browser would.
''' </summary>
Public Class Site
    Public Shared ReadOnly Property BaseUrl As String
        Get
            Dim url = Environment.GetEnvironmentVariable("SITE_URL")
            Return If(String.IsNullOrEmpty(url), "http://127.0.0.1:8080/", url)
        End Get
    End Property

    Public ReadOnly Client As HttpClient

    Public Sub New()
        Dim handler As New HttpClientHandler() With {.CookieContainer = New CookieContainer(), .AllowAutoRedirect = True}
        Client = New HttpClient(handler) With {.BaseAddress = New Uri(BaseUrl), .Timeout = TimeSpan.FromSeconds(120)}
    End Sub

    Public Function [Get](path As String) As HttpResponseMessage
        Return Client.GetAsync(path).Result
    End Function

    Public Shared Function Body(response As HttpResponseMessage) As String
        Return response.Content.ReadAsStringAsync().Result
    End Function
End Class
