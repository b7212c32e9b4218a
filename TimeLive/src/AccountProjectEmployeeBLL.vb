''' <summary>
''' The projects an employee is assigned to (AccountProjectEmployee rows).
''' </summary>
Public Class AccountProjectEmployeeBLL
    Private _adapter As New TimeLiveDataSetTableAdapters.AccountProjectEmployeeTableAdapter

    ''' <summary>
    ''' The account's projects, each with the employee's AccountProjectEmployeeId, or DBNull where the
    ''' employee is not assigned to it.
    ''' </summary>
    Public Function GetAccountProjectsByAccountEmployeeId(ByVal AccountId As Integer, ByVal AccountEmployeeId As Integer) As DataTable
        Dim projects As DataTable = New TimeLiveDataSetTableAdapters.vueAccountProjectsTableAdapter().GetDataByAccountId(AccountId, False)
        projects.Columns.Add("AccountProjectEmployeeId", GetType(Long))
        For Each assigned As DataRow In _adapter.GetDataByAccountId(AccountId).Select("AccountEmployeeId = " & AccountEmployeeId)
            For Each project As DataRow In projects.Select("AccountProjectId = " & assigned("AccountProjectId"))
                project("AccountProjectEmployeeId") = assigned("AccountProjectEmployeeId")
            Next
        Next
        Return projects
    End Function

    Public Function AddAccountProjectEmployee(ByVal AccountId As Integer, ByVal AccountProjectId As Integer, ByVal AccountEmployeeId As Integer, ByVal TaskCompletedPercentage As Short, ByVal TaskCompleted As Boolean) As Integer
        Return _adapter.Insert(AccountId, AccountProjectId, AccountEmployeeId, TaskCompletedPercentage, TaskCompleted, Nothing, Nothing)
    End Function

    Public Function DeleteAccountProjectEmployeeId(ByVal AccountProjectEmployeeId As Long) As Integer
        Return _adapter.Delete(AccountProjectEmployeeId)
    End Function
End Class
