Imports System.Data.SqlClient

''' <summary>
''' The approval screens, signed in.
''' </summary>
Public Class ApprovalScreenTests
    ''' <summary>
    ''' An attendance entry of the signed-up user, waiting for the user's own approval, is on the attendance approval
    ''' screen. No screen of the program records attendance, so the entry and its pending approval are put in the
    ''' database as the adapters' insert commands write them.
    ''' </summary>
    <Fact>
    Public Sub AnApprovalScreenShowsAPendingEntry()
        Dim site As New Site()
        Dim username = site.SignUp()
        site.SignIn(username, "secret")
        Dim comments = "Attendance of " & username
        Using connection As New SqlConnection(DatabaseConnectionString)
            connection.Open()
            Dim command As New SqlCommand(
                "INSERT INTO AccountEmployeeAttendance (AccountId, AccountEmployeeId, AttendanceDate, InOut, CreatedByEmployeeId, CreatedOn, ModifiedByEmployeeId, ModifiedOn) " &
                "SELECT AccountId, AccountEmployeeId, GETDATE(), 'In', AccountEmployeeId, GETDATE(), AccountEmployeeId, GETDATE() FROM AccountEmployee WHERE Username = @Username; " &
                "INSERT INTO AccountEmployeeAttendanceApproval (AccountEmployeeAttendanceId, AttendanceApprovalTypeId, AttendanceApprovalPathId, ApprovedByEmployeeId, ApprovedOn, IsRejected, IsApproved, Comments, CreatedByEmployeeId, CreatedOn) " &
                "SELECT SCOPE_IDENTITY(), 1, 1, AccountEmployeeId, GETDATE(), 0, 0, @Comments, AccountEmployeeId, GETDATE() FROM AccountEmployee WHERE Username = @Username", connection)
            command.Parameters.AddWithValue("@Username", username)
            command.Parameters.AddWithValue("@Comments", comments)
            command.ExecuteNonQuery()
        End Using
        Dim response = site.Get("Employee/AccountEmployeeAttendanceApproval.aspx")
        Assert.Equal("/Employee/AccountEmployeeAttendanceApproval.aspx", Site.PageOf(response))
        Assert.Contains(comments, Site.Body(response))
        Assert.Contains("Approve / Reject", Site.Body(response))
    End Sub

    ''' <summary>
    ''' The database of the running site (DB_CONNECTION; by default the stand-in that web.config names).
    ''' </summary>
    Private Shared ReadOnly Property DatabaseConnectionString As String
        Get
            Dim connection = Environment.GetEnvironmentVariable("DB_CONNECTION")
            Return If(String.IsNullOrEmpty(connection), "Data Source=127.0.0.1,14330;Initial Catalog=TimeLive;User ID=sa;Password=sa", connection)
        End Get
    End Property
End Class
