Option Strict On
Option Explicit On

Imports System.Data.SqlClient

Partial Public Class AccountAdmin_AccountAttachmentsPopUp
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

End Class
