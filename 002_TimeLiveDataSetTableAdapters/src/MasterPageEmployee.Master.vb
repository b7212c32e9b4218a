Partial Class MasterPageEmployee
    Inherits System.Web.UI.MasterPage

End Class
