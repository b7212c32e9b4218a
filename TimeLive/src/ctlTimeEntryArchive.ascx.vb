Partial Public Class AccountAdmin_Controls_ctlTimeEntryArchive
    Inherits System.Web.UI.UserControl

End Class
