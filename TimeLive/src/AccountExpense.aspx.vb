Option Strict Off
Option Explicit On

Imports System.Data.SqlClient

Partial Public Class AccountAdmin_AccountExpense
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

End Class
