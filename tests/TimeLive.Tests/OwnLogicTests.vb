Imports System.Text.RegularExpressions
Imports System.Web.UI.DataVisualization.Charting
Imports System.Web.UI.WebControls

''' <summary>
''' The pages and controls with their own logic, used as a browser would: each test signs up a new account
''' and works in it. Rows that no screen of the program creates (projects, tasks) are put in the database
''' directly.
''' </summary>
Public Class OwnLogicTests
    ''' <summary>The employees screen, which holds the employee's projects for ?AccountEmployeeId=.</summary>
    Private Const EmployeeProjectPage As String = "AccountAdmin/frmAccountEmployees.aspx"

    <Fact>
    Public Sub FeatureSelectionIsKeptAndLandsOnAdminHome()
        Dim site = SignedIn()
        Dim page = site.Get("Employee/DemoFeatureSelection.aspx?IsAdmin=1")
        Dim done = PostBack(site, page, New Dictionary(Of String, String) From {
            {"chkTimesheet", Nothing}, {"chkExpense", Nothing}, {"chkTimeOff", Nothing}, {"chkBilling", Nothing},
            {"chkProject", "on"}, {"chkAttendance", "on"}, {"btnST", "Save"}})
        Assert.Equal(HttpStatusCode.OK, done.StatusCode)
        Assert.Equal("/AccountAdmin/AdminMain.aspx", Site.PageOf(done))

        Dim again = Site.Body(site.Get("Employee/DemoFeatureSelection.aspx?IsAdmin=1"))
        Assert.Matches("id=""chkProject""[^>]*checked", again)
        Assert.DoesNotMatch("id=""chkTimesheet""[^>]*checked", again)
    End Sub

    <Fact>
    Public Sub TickingAndUntickingAProjectAddsAndRemovesItsRow()
        Dim user As String = Nothing
        Dim site = SignedIn(user)
        Dim account = Db.Account(user)
        Dim kept = Db.Project(account, "Kept")
        Dim dropped = Db.Project(account, "Dropped")
        Rows.Execute("INSERT INTO AccountProjectEmployee (AccountId, AccountProjectId, AccountEmployeeId) VALUES (@p0, @p1, @p2)", account.AccountId, dropped, account.EmployeeId)
        Dim url = EmployeeProjectPage & "?AccountEmployeeId=" & account.EmployeeId
        Dim page = site.Get(url)
        Dim html = Site.Body(page)
        Dim box = Function(project As String) Regex.Match(html, "name=""([^""]+chkSelect)""[^>]*>(?:(?!<tr).)*?" & project, RegexOptions.Singleline).Groups(1).Value
        PostBack(site, page, New Dictionary(Of String, String) From {
            {box("Kept"), "on"}, {box("Dropped"), Nothing}, {Field(html, "Update"), "Update"}})

        Dim assigned = "SELECT COUNT(*) FROM AccountProjectEmployee WHERE AccountProjectId = @p0 AND AccountEmployeeId = @p1"
        Assert.Equal(1, CInt(Rows.Scalar(assigned, kept, account.EmployeeId)))
        Assert.Equal(0, CInt(Rows.Scalar(assigned, dropped, account.EmployeeId)))
    End Sub

    <Fact>
    Public Sub CompletedPercentChartShowsOpenTasksOrTheMessage()
        Dim user As String = Nothing
        Dim site = SignedIn(user)
        Dim none = Site.Body(site.Get("Employee/ProjectTaskByCompletedPercentChart.aspx"))
        Assert.Contains("None of your open tasks has any completed percent yet.", none)

        Dim account = Db.Account(user)
        Dim project = Db.Project(account, "Chart")
        Db.Task(account, project, "Draft", 40, "2070-01-01")
        Db.Task(account, project, "Review", 10, "2070-01-01")
        Dim chart = Site.Body(site.Get("Employee/ProjectTaskByCompletedPercentChart.aspx"))
        Assert.Contains("<td>Draft</td><td>40</td>", chart)
        Assert.Contains("<td>Review</td><td>10</td>", chart)
        Assert.DoesNotContain("None of your open tasks", chart)
    End Sub

    ''' <summary>
    ''' No page holds the overdue chart: its own code runs on controls as its markup declares them.
    ''' </summary>
    <Fact>
    Public Sub ChartTypeSwitchChangesSeriesTypeAndLegend()
        Dim chart As New Chart()
        chart.Series.Add(New Series() With {.Name = "Default"})
        chart.Legends.Add(New Legend() With {.Name = "Default"})
        Dim chartType As New DropDownList()
        chartType.Items.Add("Column")
        chartType.Items.Add("Pie")
        Dim control As New Employee_Controls_ctlMyOverDueGraphChart()
        Dim fields As New Dictionary(Of String, Object) From {{"Chart1", chart}, {"DropDownList1", chartType}, {"LabelGC", New Label()}}

        chartType.SelectedValue = "Pie"
        Run(control, "Page_Load", fields)
        Assert.Equal(SeriesChartType.Pie, chart.Series("Default").ChartType)
        Assert.True(chart.Legends(0).Enabled)
        chartType.SelectedValue = "Column"
        Run(control, "Page_Load", fields)
        Assert.Equal(SeriesChartType.Column, chart.Series("Default").ChartType)
        Assert.False(chart.Legends(0).Enabled)
    End Sub

    <Fact>
    Public Sub PreferencesSave()
        Dim site = SignedIn()
        Dim page = site.Get("AccountAdmin/AccountPreferences.aspx")
        Dim html = Site.Body(page)
        Dim saved = Site.Body(PostBack(site, page, New Dictionary(Of String, String) From {
            {Field(html, "CurrencySymbol"), "EUR"}, {Field(html, "PageSize"), "35"}, {Field(html, "UpdateButton"), "Save"}}))
        Assert.Contains("<td>EUR</td>", saved)

        Dim again = Site.Body(site.Get("AccountAdmin/AccountPreferences.aspx"))
        Assert.Matches("value=""EUR""[^>]*CurrencySymbol", again)
        Assert.Matches("value=""35""[^>]*PageSize", again)
    End Sub

    ''' <summary>
    ''' No page holds the report filters: their own code runs on dropdowns as their markup fills them (True or False
    ''' for the active status, whole numbers for the lists).
    ''' </summary>
    <Fact>
    Public Sub FilterRaisesFilterClickWithTheChosenValues()
        Dim projects As New Reports_ControlsFilter_fltProjectListReport()
        Dim projectFilter As Object() = Nothing
        AddHandler projects.FilterClick, Sub(client, active, status) projectFilter = {client, active, status}
        Run(projects, "btnShow_Click", New Dictionary(Of String, Object) From {
            {"ddlClientName", Choice("7")}, {"ddlActiveStatus", Choice("True")}, {"ddlProjectStatus", Choice("5")}})
        Assert.Equal(New Object() {7, True, 5}, projectFilter)

        Dim employees As New Reports_ControlsReports_fltEmployeeListReport()
        Dim employeeFilter As Object() = Nothing
        AddHandler employees.FilterClick, Sub(location, department, role) employeeFilter = {location, department, role}
        Run(employees, "Show_Click", New Dictionary(Of String, Object) From {
            {"ddlLocation", Choice("0")}, {"ddlDepartment", Choice("3")}, {"ddlRole", Choice("2")}})
        Assert.Equal(New Object() {0, 3, 2}, employeeFilter)
    End Sub

    Private Shared Function Choice(value As String) As DropDownList
        Dim list As New DropDownList()
        list.Items.Add(value)
        Return list
    End Function

    ''' <summary>Sets the control's designer fields and calls its handler, as ASP.NET would.</summary>
    Private Shared Sub Run(control As Object, handler As String, fields As Dictionary(Of String, Object))
        Const Members = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public
        For Each designerField In fields
            control.GetType().GetProperty(designerField.Key, Members).SetValue(control, designerField.Value)
        Next
        control.GetType().GetMethod(handler, Members).Invoke(control, {control, EventArgs.Empty})
    End Sub

    ''' <summary>A new account's administrator, signed in; userName is theirs.</summary>
    Private Shared Function SignedIn(Optional ByRef userName As String = Nothing) As Site
        Dim site As New Site()
        userName = site.SignUp()
        site.SignIn(userName, "secret")
        Return site
    End Function

    ''' <summary>The name of the form field whose name ends with "$" &amp; id (or is id).</summary>
    Private Shared Function Field(html As String, id As String) As String
        Return Regex.Match(html, "name=""((?:[^""]*\$)?" & Regex.Escape(id) & ")""").Groups(1).Value
    End Function

    ''' <summary>
    ''' Posts the page's form back as a browser would: its hidden fields, text boxes, ticked boxes and
    ''' selected options, changed by <paramref name="changes"/> (Nothing leaves a field out, as an unticked box).
    ''' </summary>
    Private Shared Function PostBack(site As Site, page As HttpResponseMessage, changes As Dictionary(Of String, String)) As HttpResponseMessage
        Dim html = Site.Body(page)
        Dim fields As New Dictionary(Of String, String)
        For Each input As Match In Regex.Matches(html, "<input[^>]*>")
            Dim tag = input.Value
            Dim name = Regex.Match(tag, "name=""([^""]*)""").Groups(1).Value
            Dim type = Regex.Match(tag, "type=""([^""]*)""").Groups(1).Value
            If name = "" OrElse type = "submit" OrElse (type = "checkbox" AndAlso Not tag.Contains("checked")) Then Continue For
            fields(name) = WebUtility.HtmlDecode(Regex.Match(tag, "value=""([^""]*)""").Groups(1).Value)
            If type = "checkbox" AndAlso Not tag.Contains("value=") Then fields(name) = "on"
        Next
        For Each selectTag As Match In Regex.Matches(html, "<select name=""([^""]*)""(.*?)</select>", RegexOptions.Singleline)
            Dim chosen = Regex.Match(selectTag.Groups(2).Value, "selected=""selected"" value=""([^""]*)""")
            If chosen.Success Then fields(selectTag.Groups(1).Value) = WebUtility.HtmlDecode(chosen.Groups(1).Value)
        Next
        For Each change In changes
            If change.Value Is Nothing Then fields.Remove(change.Key) Else fields(change.Key) = change.Value
        Next
        Dim action = WebUtility.HtmlDecode(Regex.Match(html, "<form[^>]*action=""([^""]*)""").Groups(1).Value)
        Return site.Client.PostAsync(New Uri(page.RequestMessage.RequestUri, action), New FormUrlEncodedContent(fields)).Result
    End Function

    ''' <summary>Rows of the running site's database that no screen creates, written through Rows.</summary>
    Private Class Db
        Public Class Ids
            Public AccountId As Integer
            Public EmployeeId As Integer
            Public ClientId As Integer
        End Class

        ''' <summary>The signed-in user's account and employee, and a client to put projects under.</summary>
        Shared Function Account(userName As String) As Ids
            Dim ids As New Ids With {.EmployeeId = CInt(Rows.Scalar("SELECT AccountEmployeeId FROM AccountEmployee WHERE Username = @p0", userName))}
            ids.AccountId = CInt(Rows.Scalar("SELECT AccountId FROM AccountEmployee WHERE AccountEmployeeId = @p0", ids.EmployeeId))
            ids.ClientId = CInt(Rows.Scalar("INSERT INTO AccountParty (AccountId, PartyTypeId, PartyName, PartyNick) VALUES (@p0, 1, 'Client', 'C'); SELECT SCOPE_IDENTITY()", ids.AccountId))
            Return ids
        End Function

        Shared Function Project(ids As Ids, name As String) As Integer
            Return NewProject(ids.AccountId, ids.EmployeeId, name, "AccountClientId", ids.ClientId, "ProjectStatusId", 0, "IsActive", True, "IsTemplate", False, "IsDisabled", False, "IsDeleted", False)
        End Function

        ''' <summary>An open task of the project, assigned to the signed-in employee.</summary>
        Shared Sub Task(ids As Ids, project As Integer, name As String, completedPercent As Integer, deadline As String)
            Dim task = Rows.Scalar("INSERT INTO AccountProjectTask (AccountProjectId, TaskName, TaskDescription, AccountTaskTypeId, AccountPriorityId, AccountProjectMilestoneId, DeadlineDate, CompletedPercent, Completed, IsDisabled, IsParentTask, IsForAllEmployees) " &
                                   "VALUES (@p0, @p1, @p1, 0, 0, 0, @p2, @p3, 0, 0, 0, 0); SELECT SCOPE_IDENTITY()", project, name, Date.Parse(deadline, Globalization.CultureInfo.InvariantCulture), completedPercent)
            Rows.Execute("INSERT INTO AccountProjectTaskEmployee (AccountProjectTaskId, AccountEmployeeId) VALUES (@p0, @p1)", task, ids.EmployeeId)
        End Sub
    End Class
End Class
