Option Strict On
Option Explicit On

Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.Web.Security
Imports System.Web.UI

Partial Public Class AccountAdmin_AccountDisable
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

End Class
