Partial Public Class MasterPageEmployeeTimeEntry
    Inherits System.Web.UI.MasterPage

End Class
