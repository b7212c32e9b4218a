Partial Public Class Employee_AccountEmployeeAttendanceApproval
    Inherits System.Web.UI.Page

End Class
