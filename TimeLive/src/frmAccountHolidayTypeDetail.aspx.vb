Partial Public Class AccountAdmin_AccountHolidayTypeDetail
    Inherits System.Web.UI.Page

End Class
