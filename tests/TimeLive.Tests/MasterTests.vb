''' <summary>
''' The masters that lay out their page in a C1WebSplitter: the admin menu in the left panel, the page in the right one.
''' </summary>
Public Class MasterTests
    <Fact>
    Public Sub EachSplitterMasterShowsBothPanels()
        Dim site As New Site()
        ' The report master, on the sign-up page that anybody may open.
        AssertPanels(site.Get("Reports/HostedReports/NewAccountSignup.aspx"), "C1WebSplitter1_Panel1", "btnSignup")
        ' The master without left navigation, on the no-permission page.
        AssertPanels(site.Get("Employee/NoPermission.aspx"), "Sp", "Your role has no permission")
        ' The base time entry master, through the time entry master nested in it, on the employee home.
        AssertPanels(site.SignIn(site.SignUp(), "secret"), "Sp", "Welcome to TimeLive.")
    End Sub

    ''' <summary>
    ''' The left panel holds the menu, and the right one, in the next cell of the splitter, the page's content.
    ''' </summary>
    Private Shared Sub AssertPanels(response As HttpResponseMessage, leftPanelId As String, content As String)
        Dim page = Site.Body(response)
        Dim left = page.IndexOf("_" & leftPanelId & """")
        Dim right = page.IndexOf("_C1WebSplitter1_Panel2""")
        Assert.True(left > 0 AndAlso right > left, "both panels are on " & Site.PageOf(response))
        Assert.Contains("AccountAdmin/Default.aspx", page.Substring(left, right - left))
        Assert.Contains("<td", page.Substring(left, right - left))
        Assert.Contains(content, page.Substring(right))
    End Sub
End Class
