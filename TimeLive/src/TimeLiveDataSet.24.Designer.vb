Option Strict Off
Option Explicit On

Partial Public Class TimeLiveDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountProjectEmployeeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployeeRateNull()
            Me(Me.tablevueAccountProjectEmployee.EmployeeRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployeeEmployeeRateNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectEmployee.EmployeeEmployeeRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployeeEmployeeRateNull()
            Me(Me.tablevueAccountProjectEmployee.EmployeeEmployeeRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBillingRateCurrencyIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectEmployee.BillingRateCurrencyIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBillingRateCurrencyIdNull()
            Me(Me.tablevueAccountProjectEmployee.BillingRateCurrencyIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployeeRateCurrencyIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectEmployee.EmployeeRateCurrencyIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployeeRateCurrencyIdNull()
            Me(Me.tablevueAccountProjectEmployee.EmployeeRateCurrencyIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployeeBillingRateCurrencyIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectEmployee.EmployeeBillingRateCurrencyIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployeeBillingRateCurrencyIdNull()
            Me(Me.tablevueAccountProjectEmployee.EmployeeBillingRateCurrencyIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployeeEmployeeRateCurrencyIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectEmployee.EmployeeEmployeeRateCurrencyIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployeeEmployeeRateCurrencyIdNull()
            Me(Me.tablevueAccountProjectEmployee.EmployeeEmployeeRateCurrencyIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDepartmentNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectEmployee.DepartmentNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDepartmentNameNull()
            Me(Me.tablevueAccountProjectEmployee.DepartmentNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountLocationNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectEmployee.AccountLocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountLocationNull()
            Me(Me.tablevueAccountProjectEmployee.AccountLocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountDepartmentIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectEmployee.AccountDepartmentIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountDepartmentIdNull()
            Me(Me.tablevueAccountProjectEmployee.AccountDepartmentIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountLocationIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectEmployee.AccountLocationIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountLocationIdNull()
            Me(Me.tablevueAccountProjectEmployee.AccountLocationIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AccountProjectEmployeeRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccountProjectEmployee As AccountProjectEmployeeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccountProjectEmployee = CType(Me.Table,AccountProjectEmployeeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectEmployeeId() As Long
            Get
                Return CType(Me(Me.tableAccountProjectEmployee.AccountProjectEmployeeIdColumn),Long)
            End Get
            Set
                Me(Me.tableAccountProjectEmployee.AccountProjectEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectEmployee.AccountIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountId' in table 'AccountProjectEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectEmployee.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectId() As Integer
            Get
                Return CType(Me(Me.tableAccountProjectEmployee.AccountProjectIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountProjectEmployee.AccountProjectIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeId() As Integer
            Get
                Return CType(Me(Me.tableAccountProjectEmployee.AccountEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountProjectEmployee.AccountEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaskCompletedPercentage() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectEmployee.TaskCompletedPercentageColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskCompletedPercentage' in table 'AccountProjectEmployee' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectEmployee.TaskCompletedPercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaskCompleted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectEmployee.TaskCompletedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskCompleted' in table 'AccountProjectEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectEmployee.TaskCompletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountRoleId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectEmployee.AccountRoleIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountRoleId' in table 'AccountProjectEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectEmployee.AccountRoleIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountBillingRateId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectEmployee.AccountBillingRateIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountBillingRateId' in table 'AccountProjectEmployee' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectEmployee.AccountBillingRateIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectRow() As AccountProjectRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountProjectEmployee_AccountProject")),AccountProjectRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountProjectEmployee_AccountProject"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountRow() As AccountRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountProjectEmployee_Account")),AccountRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountProjectEmployee_Account"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectTimesheetRow() As AccountProjectTimesheetRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountProjectEmployee_AccountProject1")),AccountProjectTimesheetRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountProjectEmployee_AccountProject1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountProjectEmployee.AccountIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountIdNull()
            Me(Me.tableAccountProjectEmployee.AccountIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTaskCompletedPercentageNull() As Boolean
            Return Me.IsNull(Me.tableAccountProjectEmployee.TaskCompletedPercentageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTaskCompletedPercentageNull()
            Me(Me.tableAccountProjectEmployee.TaskCompletedPercentageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTaskCompletedNull() As Boolean
            Return Me.IsNull(Me.tableAccountProjectEmployee.TaskCompletedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTaskCompletedNull()
            Me(Me.tableAccountProjectEmployee.TaskCompletedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountRoleIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountProjectEmployee.AccountRoleIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountRoleIdNull()
            Me(Me.tableAccountProjectEmployee.AccountRoleIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountBillingRateIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountProjectEmployee.AccountBillingRateIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountBillingRateIdNull()
            Me(Me.tableAccountProjectEmployee.AccountBillingRateIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vueAccountProjectsRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountProjects As vueAccountProjectsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueAccountProjects = CType(Me.Table,vueAccountProjectsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountProjects.AccountProjectIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountProjects.AccountProjectIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectName() As String
            Get
                Return CType(Me(Me.tablevueAccountProjects.ProjectNameColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountProjects.ProjectNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjects.StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDate' in table 'vueAccountProjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjects.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjects.ProjectCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectCode' in table 'vueAccountProjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjects.ProjectCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartyName() As String
            Get
                Return CType(Me(Me.tablevueAccountProjects.PartyNameColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountProjects.PartyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountClientId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountProjects.AccountClientIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountProjects.AccountClientIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LeaderEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjects.LeaderEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeaderEmployeeId' in table 'vueAccountProjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjects.LeaderEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectManagerEmployeeId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountProjects.ProjectManagerEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountProjects.ProjectManagerEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LeaderName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjects.LeaderNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeaderName' in table 'vueAccountProjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjects.LeaderNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectManagerName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjects.ProjectManagerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectManagerName' in table 'vueAccountProjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjects.ProjectManagerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountProjects.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountProjects.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tablevueAccountProjects.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tablevueAccountProjects.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Deadline() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjects.DeadlineColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deadline' in table 'vueAccountProjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjects.DeadlineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EstimatedDuration() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjects.EstimatedDurationColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstimatedDuration' in table 'vueAccountProjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjects.EstimatedDurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EstimatedDurationUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjects.EstimatedDurationUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstimatedDurationUnit' in table 'vueAccountProjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjects.EstimatedDurationUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectStatusId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountProjects.ProjectStatusIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountProjects.ProjectStatusIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
