' Builds two accounts whose projects each differ in one state (completed, deleted, disabled,
' template, client, assignment) and checks which of them each AccountProjectTableAdapter query
' returns. The same fixture is used for every check: the account list, the employee's assigned
' list under its completed, template, project and client switches, and the one-account
' custom-field clear. Adding a project here therefore changes the expected name lists.
Imports TimeLiveDataSetTableAdapters

''' <summary>
''' The project lists that AccountProjectTableAdapter.vb builds at run time.
''' </summary>
Public Class AccountProjectTests
    ''' <summary>
    ''' Keeps the query's own row order, so each name-list assertion also checks sorting.
    ''' </summary>
    Private Shared Function Names(table As TimeLiveDataSet.AccountProjectDataTable) As String
        Return String.Join(",", table.Select(Function(p) p.ProjectName))
    End Function

    <Fact>
    Public Sub ProjectListsOfAnAccountAndOfAnEmployee()
        Dim employeeId As Integer, otherEmployeeId As Integer
        Dim accountId = NewAccount(employeeId)
        Dim otherAccountId = NewAccount(otherEmployeeId)
        Dim clientId = Insert("AccountParty", "AccountId", accountId, "PartyName", "Client", "PartyTypeId", 1)
        Dim alpha = NewProject(accountId, employeeId, "Alpha", "AccountClientId", clientId, "CustomField1", "a")
        Dim beta = NewProject(accountId, employeeId, "Beta", "Completed", True)
        Dim gamma = NewProject(accountId, employeeId, "Gamma")
        NewProject(accountId, employeeId, "Deleted", "IsDeleted", True)
        NewProject(accountId, employeeId, "Disabled", "IsDisabled", True)
        Dim template = NewProject(accountId, employeeId, "Template", "IsTemplate", True)
        Dim other = NewProject(otherAccountId, otherEmployeeId, "Other", "CustomField1", "o")
        ' Only Alpha, Beta and Template are assigned to the employee; Gamma appears in the
        ' assigned lists only when its id is passed as the project to include.
        For Each id In {alpha, beta, template}
            Insert("AccountProjectEmployee", "AccountProjectId", id, "AccountEmployeeId", employeeId)
        Next
        Dim adapter As New AccountProjectTableAdapter()

        ' All live projects of one account, by name; -1 drops the account filter.
        Assert.Equal("Alpha,Beta,Gamma,Template", Names(adapter.GetAccountProjectsByAccountId(accountId)))
        ' Checked by id with Contains, since -1 spans every account in the database and this test
        ' does not fix the full list.
        Dim everyAccount = adapter.GetAccountProjectsByAccountId(-1).Select(Function(p) p.AccountProjectId).ToList()
        Assert.Contains(alpha, everyAccount)
        Assert.Contains(other, everyAccount)

        ' The employee's projects: open ones, or completed ones too, or templates, always with the given project.
        Assert.Equal("Alpha", Names(adapter.GetAssignedDataByEmployeeIdProjectIdAndCompleted(0, employeeId, False, AccountId:=accountId)))
        Assert.Equal("Alpha,Beta", Names(adapter.GetAssignedDataByEmployeeIdProjectIdAndCompleted(0, employeeId, True, AccountId:=accountId)))
        Assert.Equal("Alpha,Gamma", Names(adapter.GetAssignedDataByEmployeeIdProjectIdAndCompleted(gamma, employeeId, False, AccountId:=accountId)))
        Assert.Equal("Template", Names(adapter.GetAssignedDataByEmployeeIdProjectIdAndCompleted(0, employeeId, False, True, accountId)))
        ' With completed projects included, the last two arguments narrow the list to Beta.
        Assert.Equal("Beta", Names(adapter.GetAssignedDataByEmployeeIdProjectIdAndCompleted(0, employeeId, True, False, accountId, True, "beta")))
        ' Alpha is the only project with this client, so Beta drops out even though it is
        ' assigned.
        Assert.Equal("Alpha", Names(adapter.GetAssignedDataByEmployeeIdClientIdAndCompleted(0, employeeId, clientId, True, accountId)))

        ' A custom field is cleared in one account only.
        adapter.UpdateProjectCustomFieldByCustomFieldId("CustomField1", accountId)
        ' Alpha's field is now null, while the other account's project keeps its value.
        Assert.True(adapter.GetDataByAccountProjectId(alpha).Single().IsCustomField1Null())
        Assert.Equal("o", adapter.GetDataByAccountProjectId(other).Single().CustomField1)
    End Sub
End Class
