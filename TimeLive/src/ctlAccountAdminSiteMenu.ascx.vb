''' <summary>
''' The links to the account administration pages; the markup holds them.
''' </summary>
Partial Public Class Menus_Controls_ctlAccountAdminSiteMenu
    Inherits System.Web.UI.UserControl

End Class
