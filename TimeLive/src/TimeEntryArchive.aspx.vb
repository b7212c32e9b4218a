Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports System.Web.HttpContext

Partial Public Class AccountAdmin_TimeEntryArchive
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

End Class
