Option Strict Off
Option Explicit On

Partial Public Class TimeLiveDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AccountPagePermissionRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccountPagePermission As AccountPagePermissionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccountPagePermission = CType(Me.Table,AccountPagePermissionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountPagePermissionId() As Long
            Get
                Return CType(Me(Me.tableAccountPagePermission.AccountPagePermissionIdColumn),Long)
            End Get
            Set
                Me(Me.tableAccountPagePermission.AccountPagePermissionIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Return CType(Me(Me.tableAccountPagePermission.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountPagePermission.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountRoleId() As Integer
            Get
                Return CType(Me(Me.tableAccountPagePermission.AccountRoleIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountPagePermission.AccountRoleIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemSecurityCategoryPageId() As Integer
            Get
                Return CType(Me(Me.tableAccountPagePermission.SystemSecurityCategoryPageIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountPagePermission.SystemSecurityCategoryPageIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemPermissionId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountPagePermission.SystemPermissionIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemPermissionId' in table 'AccountPagePermission' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPagePermission.SystemPermissionIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowAllData() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPagePermission.ShowAllDataColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowAllData' in table 'AccountPagePermission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPagePermission.ShowAllDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowMyData() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPagePermission.ShowMyDataColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowMyData' in table 'AccountPagePermission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPagePermission.ShowMyDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowMyProjectsData() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPagePermission.ShowMyProjectsDataColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowMyProjectsData' in table 'AccountPagePermission' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPagePermission.ShowMyProjectsDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowMyTeamsData() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPagePermission.ShowMyTeamsDataColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowMyTeamsData' in table 'AccountPagePermission' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPagePermission.ShowMyTeamsDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TillDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAccountPagePermission.TillDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TillDate' in table 'AccountPagePermission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPagePermission.TillDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TillHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountPagePermission.TillHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TillHours' in table 'AccountPagePermission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPagePermission.TillHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowMySubOrdinatesData() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPagePermission.ShowMySubOrdinatesDataColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowMySubOrdinatesData' in table 'AccountPagePermission' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPagePermission.ShowMySubOrdinatesDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountRow() As AccountRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountPagePermission_Account")),AccountRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountPagePermission_Account"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountRoleRow() As AccountRoleRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountPagePermission_AccountRole")),AccountRoleRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountPagePermission_AccountRole"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemSecurityCategoryPageRow() As SystemSecurityCategoryPageRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountPagePermission_SystemSecurityCategoryPage")),SystemSecurityCategoryPageRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountPagePermission_SystemSecurityCategoryPage"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSystemPermissionIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountPagePermission.SystemPermissionIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSystemPermissionIdNull()
            Me(Me.tableAccountPagePermission.SystemPermissionIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShowAllDataNull() As Boolean
            Return Me.IsNull(Me.tableAccountPagePermission.ShowAllDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShowAllDataNull()
            Me(Me.tableAccountPagePermission.ShowAllDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShowMyDataNull() As Boolean
            Return Me.IsNull(Me.tableAccountPagePermission.ShowMyDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShowMyDataNull()
            Me(Me.tableAccountPagePermission.ShowMyDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShowMyProjectsDataNull() As Boolean
            Return Me.IsNull(Me.tableAccountPagePermission.ShowMyProjectsDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShowMyProjectsDataNull()
            Me(Me.tableAccountPagePermission.ShowMyProjectsDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShowMyTeamsDataNull() As Boolean
            Return Me.IsNull(Me.tableAccountPagePermission.ShowMyTeamsDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShowMyTeamsDataNull()
            Me(Me.tableAccountPagePermission.ShowMyTeamsDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTillDateNull() As Boolean
            Return Me.IsNull(Me.tableAccountPagePermission.TillDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTillDateNull()
            Me(Me.tableAccountPagePermission.TillDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTillHoursNull() As Boolean
            Return Me.IsNull(Me.tableAccountPagePermission.TillHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTillHoursNull()
            Me(Me.tableAccountPagePermission.TillHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShowMySubOrdinatesDataNull() As Boolean
            Return Me.IsNull(Me.tableAccountPagePermission.ShowMySubOrdinatesDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShowMySubOrdinatesDataNull()
            Me(Me.tableAccountPagePermission.ShowMySubOrdinatesDataColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SystemSecurityCategoryPageRow
        Inherits Global.System.Data.DataRow
        
        Private tableSystemSecurityCategoryPage As SystemSecurityCategoryPageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSystemSecurityCategoryPage = CType(Me.Table,SystemSecurityCategoryPageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemSecurityCategoryPageId() As Integer
            Get
                Return CType(Me(Me.tableSystemSecurityCategoryPage.SystemSecurityCategoryPageIdColumn),Integer)
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.SystemSecurityCategoryPageIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemSecurityCategoryId() As Integer
            Get
                Return CType(Me(Me.tableSystemSecurityCategoryPage.SystemSecurityCategoryIdColumn),Integer)
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.SystemSecurityCategoryIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SequenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.SequenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SequenceNumber' in table 'SystemSecurityCategoryPage' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.SequenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Folder() As String
            Get
                Return CType(Me(Me.tableSystemSecurityCategoryPage.FolderColumn),String)
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.FolderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemCategoryPage() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.SystemCategoryPageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemCategoryPage' in table 'SystemSecurityCategoryPage' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.SystemCategoryPageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemCategoryPageDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.SystemCategoryPageDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemCategoryPageDescription' in table 'SystemSecurityCategory"& _ 
                            "Page' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.SystemCategoryPageDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParentSystemSecurityCateogoryPageId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.ParentSystemSecurityCateogoryPageIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentSystemSecurityCateogoryPageId' in table 'SystemSecurityCa"& _ 
                            "tegoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.ParentSystemSecurityCateogoryPageIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsSiteMapPage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.IsSiteMapPageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsSiteMapPage' in table 'SystemSecurityCategoryPage' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.IsSiteMapPageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsCustomizeable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.IsCustomizeableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCustomizeable' in table 'SystemSecurityCategoryPage' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.IsCustomizeableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsAllowAdd() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.IsAllowAddColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowAdd' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.IsAllowAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsAllowEdit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.IsAllowEditColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowEdit' in table 'SystemSecurityCategoryPage' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.IsAllowEditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsAllowDelete() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.IsAllowDeleteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowDelete' in table 'SystemSecurityCategoryPage' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.IsAllowDeleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsAllowList() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.IsAllowListColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowList' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.IsAllowListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsShowDataOptions() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.IsShowDataOptionsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsShowDataOptions' in table 'SystemSecurityCategoryPage' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.IsShowDataOptionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsShowTillOptions() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.IsShowTillOptionsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsShowTillOptions' in table 'SystemSecurityCategoryPage' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.IsShowTillOptionsColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
