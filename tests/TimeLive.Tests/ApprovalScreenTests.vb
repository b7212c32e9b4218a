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
        Rows.Execute(
            "INSERT INTO AccountEmployeeAttendance (AccountId, AccountEmployeeId, AttendanceDate, InOut, CreatedByEmployeeId, CreatedOn, ModifiedByEmployeeId, ModifiedOn) " &
            "SELECT AccountId, AccountEmployeeId, GETDATE(), 'In', AccountEmployeeId, GETDATE(), AccountEmployeeId, GETDATE() FROM AccountEmployee WHERE Username = @p0; " &
            "INSERT INTO AccountEmployeeAttendanceApproval (AccountEmployeeAttendanceId, AttendanceApprovalTypeId, AttendanceApprovalPathId, ApprovedByEmployeeId, ApprovedOn, IsRejected, IsApproved, Comments, CreatedByEmployeeId, CreatedOn) " &
            "SELECT SCOPE_IDENTITY(), 1, 1, AccountEmployeeId, GETDATE(), 0, 0, @p1, AccountEmployeeId, GETDATE() FROM AccountEmployee WHERE Username = @p0", username, comments)
        Dim response = site.Get("Employee/AccountEmployeeAttendanceApproval.aspx")
        Assert.Equal("/Employee/AccountEmployeeAttendanceApproval.aspx", Site.PageOf(response))
        Assert.Contains(comments, Site.Body(response))
        Assert.Contains("Approve / Reject", Site.Body(response))
    End Sub
End Class
