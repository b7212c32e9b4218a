Imports System.Text.RegularExpressions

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

    ''' <summary>
    ''' With followRedirects False, a response is the one the site sends: a redirect with all that was written after it.
    ''' </summary>
    Public Sub New(Optional followRedirects As Boolean = True)
        Dim handler As New HttpClientHandler() With {.CookieContainer = New CookieContainer(), .AllowAutoRedirect = followRedirects}
        Client = New HttpClient(handler) With {.BaseAddress = New Uri(BaseUrl), .Timeout = TimeSpan.FromSeconds(120)}
        Client.DefaultRequestHeaders.UserAgent.ParseAdd("Mozilla/5.0 (X11; Linux x86_64)")
    End Sub

    Public Function [Get](path As String) As HttpResponseMessage
        Return Client.GetAsync(path).Result
    End Function

    Public Shared Function Body(response As HttpResponseMessage) As String
        Return response.Content.ReadAsStringAsync().Result
    End Function

    ''' <summary>
    ''' The path and query of the page that answered, after the redirects: "/Default.aspx?ReturnUrl=...".
    ''' </summary>
    Public Shared Function PageOf(response As HttpResponseMessage) As String
        Return response.RequestMessage.RequestUri.PathAndQuery
    End Function

    ''' <summary>
    ''' Fills in the form of the page at path as a browser would, keeping its hidden fields, and clicks the button.
    ''' Fields and button are named by the IDs their markup gives them (e.g. "txtUsername").
    ''' </summary>
    Public Function Submit(path As String, fields As IDictionary(Of String, String), button As String) As HttpResponseMessage
        Dim page = Body([Get](path))
        Dim form As New Dictionary(Of String, String)
        For Each hidden As Match In Regex.Matches(page, "<input[^>]*type=""hidden""[^>]*>")
            form(Regex.Match(hidden.Value, "name=""([^""]*)""").Groups(1).Value) = WebUtility.HtmlDecode(Regex.Match(hidden.Value, "value=""([^""]*)""").Groups(1).Value)
        Next
        For Each field In fields
            form(FieldName(page, field.Key)) = field.Value
        Next
        form(FieldName(page, button)) = button
        Return Client.PostAsync(path, New FormUrlEncodedContent(form)).Result
    End Function

    Private Shared Function FieldName(page As String, id As String) As String
        Return Regex.Match(page, "name=""([^""]*\$" & id & ")""").Groups(1).Value
    End Function

    ''' <summary>
    ''' Signs up a new account and returns the user name of its administrator, whose password is "secret".
    ''' </summary>
    Public Function SignUp() As String
        Dim username = "user" & Guid.NewGuid().ToString("N").Substring(0, 12)
        Submit("Reports/HostedReports/NewAccountSignup.aspx", New Dictionary(Of String, String) From {
            {"txtAccountName", "Company of " & username}, {"txtFirstName", "Ann"}, {"txtLastName", "Lee"},
            {"txtEMailAddress", username & "@example.com"}, {"txtUsername", username}, {"txtPassword", "secret"}}, "btnSignup")
        Return username
    End Function

    ''' <summary>
    ''' Signs in on the login page (path may carry a ReturnUrl); the response is the page the browser lands on.
    ''' </summary>
    Public Function SignIn(username As String, password As String, Optional path As String = "Default.aspx") As HttpResponseMessage
        Return Submit(path, New Dictionary(Of String, String) From {{"txtUsername", username}, {"txtPassword", password}}, "btnLogin")
    End Function
End Class
