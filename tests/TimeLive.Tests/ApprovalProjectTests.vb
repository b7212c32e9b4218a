' Sets up a two-step approval path, a project led by a team lead, one submitted time entry and its
' approval-project row. It then calls AccountEmployeeTimeEntryApprovalProjectTableAdapter's update
' queries in the order the approvers act. Each query's returned row count shows whether the row is
' waiting for that role at that moment: 0 means it is not yet, or no longer, that role's turn. The
' row is read again after each step to check the flags and the approver it was left with.
Imports AccountEmployeeTimeEntryTableAdapters

''' <summary>
''' The approval flags of a timesheet period's project (AccountEmployeeTimeEntryApprovalProjectTableAdapter.vb and
''' .2.vb), which each approver role sets on the rows that wait for that role.
''' </summary>
Public Class ApprovalProjectTests
    <Fact>
    Public Sub EachApproverSetsTheFlagsOfTheRowsThatWaitForIt()
        Dim adminId As Integer
        Dim accountId = NewAccount(adminId)
        Dim leadId = NewEmployee(accountId, "Lee", "Lead")
        Dim managerId = NewEmployee(accountId, "Max", "Manager")
        ' Eve's EmployeeManagerId points at Max, so Max is the approver the manager queries match
        ' for her entries.
        Dim employeeId = NewEmployee(accountId, "Eve", "Employee", "EmployeeManagerId", managerId)
        ' The team lead approves first, then the employee's manager.
        Dim approvalTypeId = Insert("AccountApprovalType", "AccountId", accountId, "ApprovalTypeName", "Lead, then manager")
        Insert("AccountApprovalPath", "AccountId", accountId, "AccountApprovalTypeId", approvalTypeId, "SystemApproverTypeId", 1, "ApprovalPathSequence", 1)
        Insert("AccountApprovalPath", "AccountId", accountId, "AccountApprovalTypeId", approvalTypeId, "SystemApproverTypeId", 5, "ApprovalPathSequence", 2)
        ' The project names Lee as leader and uses the two-step type, which ties the approval row
        ' to both approvers.
        Dim projectId = NewProject(accountId, adminId, "Alpha", "LeaderEmployeeId", leadId, "TimeSheetApprovalTypeId", approvalTypeId)
        Dim taskId = Insert("AccountProjectTask", "AccountProjectId", projectId, "TaskName", "Build", "TaskDescription", "Build", "AccountTaskTypeId", 1)
        Dim periodId = Guid.NewGuid(), approvalProjectId = Guid.NewGuid()
        ' The period runs from 1 to 7 April 2024; the entry below falls on 2 April, inside the
        ' start and end passed to every query.
        Dim start = New Date(2024, 4, 1), [end] = New Date(2024, 4, 7)
        Insert("AccountEmployeeTimeEntryPeriod", "AccountEmployeeTimeEntryPeriodId", periodId, "TimeEntryStartDate", start, "TimeEntryEndDate", [end])
        ' TotalTime holds a duration as a time on 1 January 1900, here two hours.
        Insert("AccountEmployeeTimeEntry", "AccountEmployeeId", employeeId, "AccountProjectId", projectId, "AccountProjectTaskId", taskId,
               "AccountEmployeeTimeEntryPeriodId", periodId, "TimeEntryDate", start.AddDays(1), "TotalTime", New Date(1900, 1, 1, 2, 0, 0), "Submitted", True)
        Insert("AccountEmployeeTimeEntryApprovalProject", "AccountEmployeeTimeEntryApprovalProjectId", approvalProjectId, "AccountEmployeeTimeEntryPeriodId", periodId,
               "AccountProjectId", projectId, "TimeEntryAccountEmployeeId", employeeId, "Submitted", True)
        Dim adapter As New AccountEmployeeTimeEntryApprovalProjectTableAdapter()
        Dim modifiedOn = New Date(2024, 4, 8, 9, 0, 0)
        ' A lambda, so each call reads the row again and sees the latest update.
        Dim row = Function() adapter.GetDataByAccountEmployeeTimeEntryApprovalProjectId(approvalProjectId).Single()

        ' The lead's turn: the lead (not the manager) puts the row in approval and marks its e-mail sent, but cannot
        ' approve it for good, as another approver follows.
        Assert.Equal(0, adapter.UpdateInApprovalInEmployeeManagerApprovalProject(True, managerId, modifiedOn, periodId, start, [end], employeeId))
        ' Besides InApproval, this query records the lead as ApprovedByEmployeeId, as checked
        ' below.
        Assert.Equal(1, adapter.UpdateInApprovalInTeamLeadApprovalProject(True, leadId, modifiedOn, periodId, start, [end], employeeId))
        Assert.Equal(1, adapter.UpdateIsEmailSendInTeamLeadApprovalProject(True, periodId, leadId, start, [end], employeeId))
        Assert.Equal(0, adapter.UpdateApprovedInTeamLeadApprovalProject(True, False, modifiedOn, leadId, periodId, start, [end], employeeId))
        Assert.True(row().InApproval)
        Assert.True(row().IsEmailSend)
        Assert.Equal(leadId, row().ApprovedByEmployeeId)
        Assert.False(row().Approved)

        ' Once the lead has approved, the manager's turn: a rejection, then the final approval.
        Insert("AccountEmployeeTimeEntryApproval", "AccountEmployeeTimeEntryPeriodId", periodId, "AccountProjectId", projectId, "TimeSheetApprovalTypeId", approvalTypeId,
               "ApprovalPathSequence", 1, "IsApproved", True, "ApprovedByEmployeeId", leadId)
        ' With the sequence-1 approval recorded, the lead's approval query no longer matches the
        ' row.
        Assert.Equal(0, adapter.UpdateApprovedInTeamLeadApprovalProject(True, False, modifiedOn, leadId, periodId, start, [end], employeeId))
        ' The rejection matches one row, sets Rejected and clears InApproval.
        Assert.Equal(1, adapter.UpdateRejectedInEmployeeManagerApprovalProject(True, True, False, True, modifiedOn, managerId, periodId, start, [end], employeeId))
        Assert.True(row().Rejected)
        Assert.False(row().InApproval)
        ' Matches nothing in this state; the next two statements clear IsEmailSend and Rejected
        ' before the approval is tried again.
        Assert.Equal(0, adapter.UpdateApprovedInEmployeeManagerApprovalProject(True, False, modifiedOn, managerId, periodId, start, [end], employeeId))
        adapter.UpdateIsEmailSendByAccountEmployeeTimeEntryApprrovalProjectId(False, approvalProjectId)
        ' Rejected is reset with plain SQL through the test's Scalar helper.
        Scalar("UPDATE AccountEmployeeTimeEntryApprovalProject SET Rejected = 0 WHERE AccountEmployeeTimeEntryApprovalProjectId = @p0", approvalProjectId)
        ' The final approval sets Approved, takes the manager as approver and stores the given
        ' ModifiedOn.
        Assert.Equal(1, adapter.UpdateApprovedInEmployeeManagerApprovalProject(True, False, modifiedOn, managerId, periodId, start, [end], employeeId))
        Assert.True(row().Approved)
        Assert.False(row().IsEmailSend)
        Assert.Equal(managerId, row().ApprovedByEmployeeId)
        Assert.Equal(modifiedOn, row().ModifiedOn)
        ' The period's approved list now holds just this row.
        Assert.Single(adapter.GetApprovedTimeEntryApprovalProject(periodId))
    End Sub
End Class
