Option Strict Off
Option Explicit On

Partial Public Class ProjectTaskForGraph
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rptvueAccountProjectTasksDataTable
        Inherits Global.System.Data.TypedTableBase(Of rptvueAccountProjectTasksRow)
        
        Private columnAccountProjectTaskId As Global.System.Data.DataColumn
        
        Private columnAccountProjectId As Global.System.Data.DataColumn
        
        Private columnParentAccountProjectTaskId As Global.System.Data.DataColumn
        
        Private columnTaskName As Global.System.Data.DataColumn
        
        Private columnTaskDescription As Global.System.Data.DataColumn
        
        Private columnAccountTaskTypeId As Global.System.Data.DataColumn
        
        Private columnDeadlineDate As Global.System.Data.DataColumn
        
        Private columnCompletedPercent As Global.System.Data.DataColumn
        
        Private columnCompleted As Global.System.Data.DataColumn
        
        Private columnIsParentTask As Global.System.Data.DataColumn
        
        Private columnIsForAllEmployees As Global.System.Data.DataColumn
        
        Private columnAccountPriorityId As Global.System.Data.DataColumn
        
        Private columnTaskStatusId As Global.System.Data.DataColumn
        
        Private columnCreatedOn As Global.System.Data.DataColumn
        
        Private columnCreatedByEmployeeId As Global.System.Data.DataColumn
        
        Private columnModifiedOn As Global.System.Data.DataColumn
        
        Private columnModifiedByEmployeeId As Global.System.Data.DataColumn
        
        Private columnTaskStatus As Global.System.Data.DataColumn
        
        Private columnCreatedByFirstName As Global.System.Data.DataColumn
        
        Private columnCreatedByLastName As Global.System.Data.DataColumn
        
        Private columnPriority As Global.System.Data.DataColumn
        
        Private columnProjectName As Global.System.Data.DataColumn
        
        Private columnProjectCode As Global.System.Data.DataColumn
        
        Private columnTaskType As Global.System.Data.DataColumn
        
        Private columnAccountId As Global.System.Data.DataColumn
        
        Private columnAccountProjectMilestoneId As Global.System.Data.DataColumn
        
        Private columnMilestoneDescription As Global.System.Data.DataColumn
        
        Private columnIsReOpen As Global.System.Data.DataColumn
        
        Private columnModifiedByFirstName As Global.System.Data.DataColumn
        
        Private columnModifiedByLastName As Global.System.Data.DataColumn
        
        Private columnEstimatedCost As Global.System.Data.DataColumn
        
        Private columnEstimatedHours As Global.System.Data.DataColumn
        
        Private columnEstimatedTimeSpentUnit As Global.System.Data.DataColumn
        
        Private columnAccountEmployeeId As Global.System.Data.DataColumn
        
        Private columnIsDisabled As Global.System.Data.DataColumn
        
        Private columnTaskCode As Global.System.Data.DataColumn
        
        Private columnIsTemplate As Global.System.Data.DataColumn
        
        Private columnIsForAllProjectTask As Global.System.Data.DataColumn
        
        Private columnIsBillable As Global.System.Data.DataColumn
        
        Private columnAccountClientId As Global.System.Data.DataColumn
        
        Private columnClientNick As Global.System.Data.DataColumn
        
        Private columnClientName As Global.System.Data.DataColumn
        
        Private columnDuration As Global.System.Data.DataColumn
        
        Private columnParentTaskName As Global.System.Data.DataColumn
        
        Private columnEstimatedCurrencyId As Global.System.Data.DataColumn
        
        Private columnEstimatedCurrencyCode As Global.System.Data.DataColumn
        
        Private columnBillableTotalHours As Global.System.Data.DataColumn
        
        Private columnNonBillableTotalHours As Global.System.Data.DataColumn
        
        Private columnTotalHours As Global.System.Data.DataColumn
        
        Private columnCurrencyEmployeeCost As Global.System.Data.DataColumn
        
        Private columnEstimatedCurrencyExchangeRate As Global.System.Data.DataColumn
        
        Private columnCurrencyEstimatedCost As Global.System.Data.DataColumn
        
        Private columnCurrencyAmount As Global.System.Data.DataColumn
        
        Private columnProjectDescription As Global.System.Data.DataColumn
        
        Private columnMilestoneDate As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MilestoneDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMilestoneDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsReOpenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsReOpen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModifiedByFirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifiedByFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModifiedByLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifiedByLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EstimatedCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimatedCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EstimatedHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimatedHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EstimatedTimeSpentUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimatedTimeSpentUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountEmployeeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountEmployeeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsDisabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDisabled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaskCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsTemplateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsTemplate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsForAllProjectTaskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsForAllProjectTask
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsBillableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsBillable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountClientIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountClientId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientNickColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientNick
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDuration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ParentTaskNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentTaskName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EstimatedCurrencyIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimatedCurrencyId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EstimatedCurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimatedCurrencyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillableTotalHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillableTotalHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NonBillableTotalHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNonBillableTotalHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CurrencyEmployeeCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyEmployeeCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EstimatedCurrencyExchangeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimatedCurrencyExchangeRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CurrencyEstimatedCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyEstimatedCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CurrencyAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProjectDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MilestoneDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMilestoneDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As rptvueAccountProjectTasksRow
            Get
                Return CType(Me.Rows(index),rptvueAccountProjectTasksRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rptvueAccountProjectTasksRowChanging As rptvueAccountProjectTasksRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rptvueAccountProjectTasksRowChanged As rptvueAccountProjectTasksRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rptvueAccountProjectTasksRowDeleting As rptvueAccountProjectTasksRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rptvueAccountProjectTasksRowDeleted As rptvueAccountProjectTasksRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddrptvueAccountProjectTasksRow(ByVal row As rptvueAccountProjectTasksRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddrptvueAccountProjectTasksRow( _
                    ByVal AccountProjectTaskId As Long,  _
                    ByVal AccountProjectId As Integer,  _
                    ByVal ParentAccountProjectTaskId As Long,  _
                    ByVal TaskName As String,  _
                    ByVal TaskDescription As String,  _
                    ByVal AccountTaskTypeId As Integer,  _
                    ByVal DeadlineDate As Date,  _
                    ByVal CompletedPercent As Double,  _
                    ByVal Completed As Boolean,  _
                    ByVal IsParentTask As Boolean,  _
                    ByVal IsForAllEmployees As Boolean,  _
                    ByVal AccountPriorityId As Integer,  _
                    ByVal TaskStatusId As Integer,  _
                    ByVal CreatedOn As Date,  _
                    ByVal CreatedByEmployeeId As Integer,  _
                    ByVal ModifiedOn As Date,  _
                    ByVal ModifiedByEmployeeId As Integer,  _
                    ByVal TaskStatus As String,  _
                    ByVal CreatedByFirstName As String,  _
                    ByVal CreatedByLastName As String,  _
                    ByVal Priority As String,  _
                    ByVal ProjectName As String,  _
                    ByVal ProjectCode As String,  _
                    ByVal TaskType As String,  _
                    ByVal AccountId As Integer,  _
                    ByVal AccountProjectMilestoneId As Long,  _
                    ByVal MilestoneDescription As String,  _
                    ByVal IsReOpen As Boolean,  _
                    ByVal ModifiedByFirstName As String,  _
                    ByVal ModifiedByLastName As String,  _
                    ByVal EstimatedCost As Double,  _
                    ByVal EstimatedHours As Double,  _
                    ByVal EstimatedTimeSpentUnit As String,  _
                    ByVal AccountEmployeeId As Integer,  _
                    ByVal IsDisabled As Boolean,  _
                    ByVal TaskCode As String,  _
                    ByVal IsTemplate As Boolean,  _
                    ByVal IsForAllProjectTask As Boolean,  _
                    ByVal IsBillable As Boolean,  _
                    ByVal AccountClientId As Integer,  _
                    ByVal ClientNick As String,  _
                    ByVal ClientName As String,  _
                    ByVal Duration As String,  _
                    ByVal ParentTaskName As String,  _
                    ByVal EstimatedCurrencyId As Integer,  _
                    ByVal EstimatedCurrencyCode As String,  _
                    ByVal BillableTotalHours As Decimal,  _
                    ByVal NonBillableTotalHours As Decimal,  _
                    ByVal TotalHours As Decimal,  _
                    ByVal CurrencyEmployeeCost As Double,  _
                    ByVal EstimatedCurrencyExchangeRate As Double,  _
                    ByVal CurrencyEstimatedCost As Double,  _
                    ByVal CurrencyAmount As Double,  _
                    ByVal ProjectDescription As String,  _
                    ByVal MilestoneDate As Date,  _
                    ByVal StartDate As Date) As rptvueAccountProjectTasksRow
            Dim rowrptvueAccountProjectTasksRow As rptvueAccountProjectTasksRow = CType(Me.NewRow,rptvueAccountProjectTasksRow)
            Dim columnValuesArray() As Object = New Object() {AccountProjectTaskId, AccountProjectId, ParentAccountProjectTaskId, TaskName, TaskDescription, AccountTaskTypeId, DeadlineDate, CompletedPercent, Completed, IsParentTask, IsForAllEmployees, AccountPriorityId, TaskStatusId, CreatedOn, CreatedByEmployeeId, ModifiedOn, ModifiedByEmployeeId, TaskStatus, CreatedByFirstName, CreatedByLastName, Priority, ProjectName, ProjectCode, TaskType, AccountId, AccountProjectMilestoneId, MilestoneDescription, IsReOpen, ModifiedByFirstName, ModifiedByLastName, EstimatedCost, EstimatedHours, EstimatedTimeSpentUnit, AccountEmployeeId, IsDisabled, TaskCode, IsTemplate, IsForAllProjectTask, IsBillable, AccountClientId, ClientNick, ClientName, Duration, ParentTaskName, EstimatedCurrencyId, EstimatedCurrencyCode, BillableTotalHours, NonBillableTotalHours, TotalHours, CurrencyEmployeeCost, EstimatedCurrencyExchangeRate, CurrencyEstimatedCost, CurrencyAmount, ProjectDescription, MilestoneDate, StartDate}
            rowrptvueAccountProjectTasksRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrptvueAccountProjectTasksRow)
            Return rowrptvueAccountProjectTasksRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rptvueAccountProjectTasksDataTable = CType(MyBase.Clone,rptvueAccountProjectTasksDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rptvueAccountProjectTasksDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAccountProjectTaskId = MyBase.Columns("AccountProjectTaskId")
            Me.columnAccountProjectId = MyBase.Columns("AccountProjectId")
            Me.columnParentAccountProjectTaskId = MyBase.Columns("ParentAccountProjectTaskId")
            Me.columnTaskName = MyBase.Columns("TaskName")
            Me.columnTaskDescription = MyBase.Columns("TaskDescription")
            Me.columnAccountTaskTypeId = MyBase.Columns("AccountTaskTypeId")
            Me.columnDeadlineDate = MyBase.Columns("DeadlineDate")
            Me.columnCompletedPercent = MyBase.Columns("CompletedPercent")
            Me.columnCompleted = MyBase.Columns("Completed")
            Me.columnIsParentTask = MyBase.Columns("IsParentTask")
            Me.columnIsForAllEmployees = MyBase.Columns("IsForAllEmployees")
            Me.columnAccountPriorityId = MyBase.Columns("AccountPriorityId")
            Me.columnTaskStatusId = MyBase.Columns("TaskStatusId")
            Me.columnCreatedOn = MyBase.Columns("CreatedOn")
            Me.columnCreatedByEmployeeId = MyBase.Columns("CreatedByEmployeeId")
            Me.columnModifiedOn = MyBase.Columns("ModifiedOn")
            Me.columnModifiedByEmployeeId = MyBase.Columns("ModifiedByEmployeeId")
            Me.columnTaskStatus = MyBase.Columns("TaskStatus")
            Me.columnCreatedByFirstName = MyBase.Columns("CreatedByFirstName")
            Me.columnCreatedByLastName = MyBase.Columns("CreatedByLastName")
            Me.columnPriority = MyBase.Columns("Priority")
            Me.columnProjectName = MyBase.Columns("ProjectName")
            Me.columnProjectCode = MyBase.Columns("ProjectCode")
            Me.columnTaskType = MyBase.Columns("TaskType")
            Me.columnAccountId = MyBase.Columns("AccountId")
            Me.columnAccountProjectMilestoneId = MyBase.Columns("AccountProjectMilestoneId")
            Me.columnMilestoneDescription = MyBase.Columns("MilestoneDescription")
            Me.columnIsReOpen = MyBase.Columns("IsReOpen")
            Me.columnModifiedByFirstName = MyBase.Columns("ModifiedByFirstName")
            Me.columnModifiedByLastName = MyBase.Columns("ModifiedByLastName")
            Me.columnEstimatedCost = MyBase.Columns("EstimatedCost")
            Me.columnEstimatedHours = MyBase.Columns("EstimatedHours")
            Me.columnEstimatedTimeSpentUnit = MyBase.Columns("EstimatedTimeSpentUnit")
            Me.columnAccountEmployeeId = MyBase.Columns("AccountEmployeeId")
            Me.columnIsDisabled = MyBase.Columns("IsDisabled")
            Me.columnTaskCode = MyBase.Columns("TaskCode")
            Me.columnIsTemplate = MyBase.Columns("IsTemplate")
            Me.columnIsForAllProjectTask = MyBase.Columns("IsForAllProjectTask")
            Me.columnIsBillable = MyBase.Columns("IsBillable")
            Me.columnAccountClientId = MyBase.Columns("AccountClientId")
            Me.columnClientNick = MyBase.Columns("ClientNick")
            Me.columnClientName = MyBase.Columns("ClientName")
            Me.columnDuration = MyBase.Columns("Duration")
            Me.columnParentTaskName = MyBase.Columns("ParentTaskName")
            Me.columnEstimatedCurrencyId = MyBase.Columns("EstimatedCurrencyId")
            Me.columnEstimatedCurrencyCode = MyBase.Columns("EstimatedCurrencyCode")
            Me.columnBillableTotalHours = MyBase.Columns("BillableTotalHours")
            Me.columnNonBillableTotalHours = MyBase.Columns("NonBillableTotalHours")
            Me.columnTotalHours = MyBase.Columns("TotalHours")
            Me.columnCurrencyEmployeeCost = MyBase.Columns("CurrencyEmployeeCost")
            Me.columnEstimatedCurrencyExchangeRate = MyBase.Columns("EstimatedCurrencyExchangeRate")
            Me.columnCurrencyEstimatedCost = MyBase.Columns("CurrencyEstimatedCost")
            Me.columnCurrencyAmount = MyBase.Columns("CurrencyAmount")
            Me.columnProjectDescription = MyBase.Columns("ProjectDescription")
            Me.columnMilestoneDate = MyBase.Columns("MilestoneDate")
            Me.columnStartDate = MyBase.Columns("StartDate")
        End Sub
        
    End Class
    
End Class
