''' <summary>
''' What the signed-in user's role may do on the pages under page security (the customizable
''' SystemSecurityCategoryPage rows): the role's AccountPagePermission rows, kept in Session("PermissionTable")
''' until the session ends or the demo modules change (DemoFeatureSelection then clears it).
''' </summary>
Public Class AccountPagePermissionBLL
    ' AccountPagePermission.SystemPermissionId: 1 list (opens the page), 2 add, 3 edit, 4 delete.
    Private Const EditPermissionId As Integer = 3
    Private Const DeletePermissionId As Integer = 4

    ' The session keys of the modules that a demo user picks (DemoFeatureSelection), each holding a SystemFeatureId.
    Private Shared ReadOnly DemoFeatureKeys() As String = {"Timesheet_Feature", "Expense_Feature", "TimeOff_Feature", "Billing_Feature", "Project_Feature", "Attendance_Feature"}

    ''' <summary>
    ''' True when the page is under no page security, or when the user's role has a permission on it. A secured page
    ''' is found by its file name (SystemCategoryPage, e.g. "AccountDisable.aspx") and folder (Folder, e.g.
    ''' "AccountAdmin"). Nobody signed in has no rights.
    ''' </summary>
    Public Shared Function IsPageHasRightsByPage(ByVal page As Page) As Boolean
        If HttpContext.Current.Session("AccountRoleId") Is Nothing Then
            Return False
        End If
        Dim folder As String = VirtualPathUtility.GetDirectory(page.AppRelativeVirtualPath).Trim("~"c, "/"c)
        Dim isSecured As Boolean = False
        For Each securedPage As TimeLiveDataSet.vueSystemSecurityCategoryPageRow In New TimeLiveDataSetTableAdapters.vueSystemSecurityCategoryPageTableAdapter().GetDataBySystemCategoryPage(VirtualPathUtility.GetFileName(page.AppRelativeVirtualPath))
            If Not securedPage.IsFolderNull AndAlso String.Equals(securedPage.Folder.Trim("~"c, "/"c), folder, StringComparison.OrdinalIgnoreCase) Then
                isSecured = True
                If HasPermission(securedPage.SystemSecurityCategoryPageId, 0) Then
                    Return True
                End If
            End If
        Next
        Return Not isSecured
    End Function

    ''' <summary>
    ''' Without the edit permission on the page the button is disabled and the grid's rows are read-only (their
    ''' check boxes disabled, no Edit buttons); without the delete permission the grid shows no Delete buttons.
    ''' </summary>
    Public Shared Sub SetPagePermissionForGridViewAndButton(ByVal systemSecurityCategoryPageId As Integer, ByVal grid As GridView, ByVal button As Button)
        Dim canEdit As Boolean = HasPermission(systemSecurityCategoryPageId, EditPermissionId)
        Dim canDelete As Boolean = HasPermission(systemSecurityCategoryPageId, DeletePermissionId)
        For Each column As DataControlField In grid.Columns
            If TypeOf column Is CommandField Then
                CType(column, CommandField).ShowEditButton = CType(column, CommandField).ShowEditButton AndAlso canEdit
                CType(column, CommandField).ShowDeleteButton = CType(column, CommandField).ShowDeleteButton AndAlso canDelete
            End If
        Next
        If Not canEdit Then
            button.Enabled = False
            AddHandler grid.RowDataBound, AddressOf DisableCheckBoxes
        End If
    End Sub

    Private Shared Sub DisableCheckBoxes(ByVal sender As Object, ByVal e As GridViewRowEventArgs)
        For Each cell As TableCell In e.Row.Cells
            For Each cellControl As Control In cell.Controls
                If TypeOf cellControl Is CheckBox Then
                    CType(cellControl, CheckBox).Enabled = False
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Whether the role has the permission (0: any permission) on the page.
    ''' </summary>
    Private Shared Function HasPermission(ByVal systemSecurityCategoryPageId As Integer, ByVal systemPermissionId As Integer) As Boolean
        Dim filter As String = "SystemSecurityCategoryPageId = " & systemSecurityCategoryPageId
        If systemPermissionId <> 0 Then
            filter &= " AND SystemPermissionId = " & systemPermissionId
        End If
        Return GetPermissionTable().Select(filter).Length > 0
    End Function

    ''' <summary>
    ''' The role's permissions; when the user has picked demo modules, less those on the pages of the other modules.
    ''' </summary>
    Private Shared Function GetPermissionTable() As TimeLiveDataSet.AccountPagePermissionDataTable
        Dim session As HttpSessionState = HttpContext.Current.Session
        If session("PermissionTable") Is Nothing Then
            Dim permissions As TimeLiveDataSet.AccountPagePermissionDataTable = New TimeLiveDataSetTableAdapters.AccountPagePermissionTableAdapter().GetDataByAccountIdAndAccountRoleId(DBUtilities.GetSessionAccountId, session("AccountRoleId"))
            Dim modules As New List(Of Guid)
            For Each key As String In DemoFeatureKeys
                If session(key) IsNot Nothing Then
                    modules.Add(New Guid(CStr(session(key))))
                End If
            Next
            If modules.Count > 0 Then
                For Each securedPage As TimeLiveDataSet.vueSystemSecurityCategoryPageRow In New TimeLiveDataSetTableAdapters.vueSystemSecurityCategoryPageTableAdapter().GetData()
                    If Not securedPage.IsSystemFeatureIdNull AndAlso Not modules.Contains(securedPage.SystemFeatureId) Then
                        For Each permission As DataRow In permissions.Select("SystemSecurityCategoryPageId = " & securedPage.SystemSecurityCategoryPageId)
                            permission.Delete()
                        Next
                    End If
                Next
                permissions.AcceptChanges()
            End If
            session("PermissionTable") = permissions
        End If
        Return session("PermissionTable")
    End Function
End Class
