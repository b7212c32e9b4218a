' Page class that requires session state and has only an empty load handler, so it runs no code of
' its own on load.
Option Strict On
Option Explicit On

Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.Web.Security
Imports System.Web.UI

Partial Public Class WebForms_frmAccountDepartments
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected Sub Page_Load(sender As Object, e As System.EventArgs) Handles Me.Load

    End Sub

End Class
