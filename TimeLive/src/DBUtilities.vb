''' <summary>
''' The signed-in user's values that the sign-in page keeps in the session (from the user's
''' vueAccountEmployee row).
''' </summary>
Public Class DBUtilities
    Public Shared Function GetSessionAccountId() As Integer
        Return HttpContext.Current.Session("AccountId")
    End Function

    Public Shared Function GetSessionAccountEmployeeId() As Integer
        Return HttpContext.Current.Session("AccountEmployeeId")
    End Function

    ''' <summary>
    ''' The user's timesheet order: "Default" sorts by date, project and task.
    ''' </summary>
    Public Shared Function GetSortTimesheet() As String
        Return HttpContext.Current.Session("TimesheetSort")
    End Function
End Class
