' Code-behind page class holding a private start date and no handlers.
Partial Public Class Employee_AccountEmployeeTimeEntryWeekViewTemplate
    Inherits System.Web.UI.Page

    Private StartDate As Date

End Class
