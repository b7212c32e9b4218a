Option Strict Off
Option Explicit On

Partial Public Class TimeLiveDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountPagePermissionRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountPagePermission As vueAccountPagePermissionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemCategoryPageDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountPagePermission.SystemCategoryPageDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemCategoryPageDescription' in table 'vueAccountPagePermission"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountPagePermission.SystemCategoryPageDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsSiteMapPage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountPagePermission.IsSiteMapPageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsSiteMapPage' in table 'vueAccountPagePermission' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountPagePermission.IsSiteMapPageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Role() As String
            Get
                Return CType(Me(Me.tablevueAccountPagePermission.RoleColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountPagePermission.RoleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParentSystemSecurityCateogoryPageId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountPagePermission.ParentSystemSecurityCateogoryPageIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentSystemSecurityCateogoryPageId' in table 'vueAccountPageP"& _ 
                            "ermission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountPagePermission.ParentSystemSecurityCateogoryPageIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParentSystemCategoryPage() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountPagePermission.ParentSystemCategoryPageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentSystemCategoryPage' in table 'vueAccountPagePermission' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountPagePermission.ParentSystemCategoryPageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParentSystemCategoryPageDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountPagePermission.ParentSystemCategoryPageDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentSystemCategoryPageDescription' in table 'vueAccountPagePe"& _ 
                            "rmission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountPagePermission.ParentSystemCategoryPageDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParentIsSiteMapPage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountPagePermission.ParentIsSiteMapPageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentIsSiteMapPage' in table 'vueAccountPagePermission' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountPagePermission.ParentIsSiteMapPageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParentFolder() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountPagePermission.ParentFolderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentFolder' in table 'vueAccountPagePermission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountPagePermission.ParentFolderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SequenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountPagePermission.SequenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SequenceNumber' in table 'vueAccountPagePermission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountPagePermission.SequenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ControlLevelPermission() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountPagePermission.ControlLevelPermissionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlLevelPermission' in table 'vueAccountPagePermission' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountPagePermission.ControlLevelPermissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShowAllDataNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountPagePermission.ShowAllDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShowAllDataNull()
            Me(Me.tablevueAccountPagePermission.ShowAllDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShowMyDataNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountPagePermission.ShowMyDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShowMyDataNull()
            Me(Me.tablevueAccountPagePermission.ShowMyDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShowMyProjectsDataNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountPagePermission.ShowMyProjectsDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShowMyProjectsDataNull()
            Me(Me.tablevueAccountPagePermission.ShowMyProjectsDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShowMyTeamsDataNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountPagePermission.ShowMyTeamsDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShowMyTeamsDataNull()
            Me(Me.tablevueAccountPagePermission.ShowMyTeamsDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTillDateNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountPagePermission.TillDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTillDateNull()
            Me(Me.tablevueAccountPagePermission.TillDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTillHoursNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountPagePermission.TillHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTillHoursNull()
            Me(Me.tablevueAccountPagePermission.TillHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSystemCategoryPageNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountPagePermission.SystemCategoryPageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSystemCategoryPageNull()
            Me(Me.tablevueAccountPagePermission.SystemCategoryPageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSystemCategoryPageDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountPagePermission.SystemCategoryPageDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSystemCategoryPageDescriptionNull()
            Me(Me.tablevueAccountPagePermission.SystemCategoryPageDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsSiteMapPageNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountPagePermission.IsSiteMapPageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsSiteMapPageNull()
            Me(Me.tablevueAccountPagePermission.IsSiteMapPageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParentSystemSecurityCateogoryPageIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountPagePermission.ParentSystemSecurityCateogoryPageIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParentSystemSecurityCateogoryPageIdNull()
            Me(Me.tablevueAccountPagePermission.ParentSystemSecurityCateogoryPageIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParentSystemCategoryPageNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountPagePermission.ParentSystemCategoryPageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParentSystemCategoryPageNull()
            Me(Me.tablevueAccountPagePermission.ParentSystemCategoryPageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParentSystemCategoryPageDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountPagePermission.ParentSystemCategoryPageDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParentSystemCategoryPageDescriptionNull()
            Me(Me.tablevueAccountPagePermission.ParentSystemCategoryPageDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParentIsSiteMapPageNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountPagePermission.ParentIsSiteMapPageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParentIsSiteMapPageNull()
            Me(Me.tablevueAccountPagePermission.ParentIsSiteMapPageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParentFolderNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountPagePermission.ParentFolderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParentFolderNull()
            Me(Me.tablevueAccountPagePermission.ParentFolderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSequenceNumberNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountPagePermission.SequenceNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSequenceNumberNull()
            Me(Me.tablevueAccountPagePermission.SequenceNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsControlLevelPermissionNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountPagePermission.ControlLevelPermissionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetControlLevelPermissionNull()
            Me(Me.tablevueAccountPagePermission.ControlLevelPermissionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SystemProjectBillingRateTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableSystemProjectBillingRateType As SystemProjectBillingRateTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSystemProjectBillingRateType = CType(Me.Table,SystemProjectBillingRateTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemProjectBillingRateTypeId() As Integer
            Get
                Return CType(Me(Me.tableSystemProjectBillingRateType.SystemProjectBillingRateTypeIdColumn),Integer)
            End Get
            Set
                Me(Me.tableSystemProjectBillingRateType.SystemProjectBillingRateTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemProjectBillingRateType() As String
            Get
                Return CType(Me(Me.tableSystemProjectBillingRateType.SystemProjectBillingRateTypeColumn),String)
            End Get
            Set
                Me(Me.tableSystemProjectBillingRateType.SystemProjectBillingRateTypeColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vueAccountProjectRoleRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountProjectRole As vueAccountProjectRoleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueAccountProjectRole = CType(Me.Table,vueAccountProjectRoleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountProjectRole.AccountProjectIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountProjectRole.AccountProjectIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectName() As String
            Get
                Return CType(Me(Me.tablevueAccountProjectRole.ProjectNameColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountProjectRole.ProjectNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountRoleId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountProjectRole.AccountRoleIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountProjectRole.AccountRoleIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountProjectRole.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountProjectRole.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Role() As String
            Get
                Return CType(Me(Me.tablevueAccountProjectRole.RoleColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountProjectRole.RoleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MasterAccountRoleId() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectRole.MasterAccountRoleIdColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterAccountRoleId' in table 'vueAccountProjectRole' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectRole.MasterAccountRoleIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectRoleId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectRole.AccountProjectRoleIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountProjectRoleId' in table 'vueAccountProjectRole' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectRole.AccountProjectRoleIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillingTypeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectRole.BillingTypeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTypeId' in table 'vueAccountProjectRole' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectRole.BillingTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillingRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectRole.BillingRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingRate' in table 'vueAccountProjectRole' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectRole.BillingRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumberOfResources() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectRole.NumberOfResourcesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumberOfResources' in table 'vueAccountProjectRole' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectRole.NumberOfResourcesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoleBillingRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectRole.RoleBillingRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoleBillingRate' in table 'vueAccountProjectRole' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectRole.RoleBillingRateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
