Partial Public Class TimeLiveDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AccountProjectTaskDataTable
        Inherits Global.System.Data.TypedTableBase(Of AccountProjectTaskRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomField13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomField13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomField14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomField14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomField15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomField15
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AccountProjectTaskRow
            Get
                Return CType(Me.Rows(index),AccountProjectTaskRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountProjectTaskRowChanging As AccountProjectTaskRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountProjectTaskRowChanged As AccountProjectTaskRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountProjectTaskRowDeleting As AccountProjectTaskRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountProjectTaskRowDeleted As AccountProjectTaskRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAccountProjectTaskRow(ByVal row As AccountProjectTaskRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAccountProjectTaskRow( _
                    ByVal parentAccountProjectRowByFK_AccountProjectTask_AccountProject As AccountProjectRow,  _
                    ByVal TaskName As String,  _
                    ByVal TaskDescription As String,  _
                    ByVal parentAccountTaskTypeRowByFK_AccountProjectTask_AccountTaskType As AccountTaskTypeRow,  _
                    ByVal CompletedPercent As Double,  _
                    ByVal Completed As Boolean,  _
                    ByVal parentAccountProjectTaskRowByFK_AccountProjectTask_AccountProjectTask1 As AccountProjectTaskRow,  _
                    ByVal CreatedOn As Date,  _
                    ByVal CreatedByEmployeeId As Integer,  _
                    ByVal ModifiedOn As Date,  _
                    ByVal ModifiedByEmployeeId As Integer,  _
                    ByVal Duration As Decimal,  _
                    ByVal DurationUnit As String,  _
                    ByVal DeadlineDate As Date,  _
                    ByVal IsParentTask As Boolean,  _
                    ByVal IsForAllEmployees As Boolean,  _
                    ByVal parentAccountStatusRowByFK_AccountProjectTask_AccountStatus As AccountStatusRow,  _
                    ByVal parentAccountPriorityRowByFK_AccountProjectTask_AccountPriority As AccountPriorityRow,  _
                    ByVal parentAccountProjectMilestoneRowByFK_AccountProjectTask_AccountProjectTask As AccountProjectMilestoneRow,  _
                    ByVal IsReOpen As Boolean,  _
                    ByVal EstimatedCost As Double,  _
                    ByVal EstimatedTimeSpentUnit As String,  _
                    ByVal EstimatedTimeSpent As Double,  _
                    ByVal IsBillable As Boolean,  _
                    ByVal IsDisabled As Boolean,  _
                    ByVal TaskCode As String,  _
                    ByVal IsForAllProjectTask As Boolean,  _
                    ByVal AccountBillingRateId As Integer,  _
                    ByVal AccountProjectTaskTemplateId As Integer,  _
                    ByVal EstimatedCurrencyId As Integer,  _
                    ByVal StartDate As Date,  _
                    ByVal Predecessors As String,  _
                    ByVal CustomField1 As String,  _
                    ByVal CustomField2 As String,  _
                    ByVal CustomField3 As String,  _
                    ByVal CustomField4 As String,  _
                    ByVal CustomField5 As String,  _
                    ByVal CustomField6 As String,  _
                    ByVal CustomField7 As String,  _
                    ByVal CustomField8 As String,  _
                    ByVal CustomField9 As String,  _
                    ByVal CustomField10 As String,  _
                    ByVal CustomField11 As String,  _
                    ByVal CustomField12 As String,  _
                    ByVal CustomField13 As String,  _
                    ByVal CustomField14 As String,  _
                    ByVal CustomField15 As String) As AccountProjectTaskRow
            Dim rowAccountProjectTaskRow As AccountProjectTaskRow = CType(Me.NewRow,AccountProjectTaskRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TaskName, TaskDescription, Nothing, CompletedPercent, Completed, Nothing, Nothing, CreatedOn, CreatedByEmployeeId, ModifiedOn, ModifiedByEmployeeId, Duration, DurationUnit, DeadlineDate, IsParentTask, IsForAllEmployees, Nothing, Nothing, Nothing, IsReOpen, EstimatedCost, EstimatedTimeSpentUnit, EstimatedTimeSpent, IsBillable, IsDisabled, TaskCode, IsForAllProjectTask, AccountBillingRateId, AccountProjectTaskTemplateId, EstimatedCurrencyId, StartDate, Predecessors, CustomField1, CustomField2, CustomField3, CustomField4, CustomField5, CustomField6, CustomField7, CustomField8, CustomField9, CustomField10, CustomField11, CustomField12, CustomField13, CustomField14, CustomField15}
            If (Not (parentAccountProjectRowByFK_AccountProjectTask_AccountProject) Is Nothing) Then
                columnValuesArray(0) = parentAccountProjectRowByFK_AccountProjectTask_AccountProject(0)
            End If
            If (Not (parentAccountTaskTypeRowByFK_AccountProjectTask_AccountTaskType) Is Nothing) Then
                columnValuesArray(3) = parentAccountTaskTypeRowByFK_AccountProjectTask_AccountTaskType(0)
            End If
            If (Not (parentAccountProjectTaskRowByFK_AccountProjectTask_AccountProjectTask1) Is Nothing) Then
                columnValuesArray(7) = parentAccountProjectTaskRowByFK_AccountProjectTask_AccountProjectTask1(6)
            End If
            If (Not (parentAccountStatusRowByFK_AccountProjectTask_AccountStatus) Is Nothing) Then
                columnValuesArray(17) = parentAccountStatusRowByFK_AccountProjectTask_AccountStatus(0)
            End If
            If (Not (parentAccountPriorityRowByFK_AccountProjectTask_AccountPriority) Is Nothing) Then
                columnValuesArray(18) = parentAccountPriorityRowByFK_AccountProjectTask_AccountPriority(0)
            End If
            If (Not (parentAccountProjectMilestoneRowByFK_AccountProjectTask_AccountProjectTask) Is Nothing) Then
                columnValuesArray(19) = parentAccountProjectMilestoneRowByFK_AccountProjectTask_AccountProjectTask(0)
            End If
            rowAccountProjectTaskRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAccountProjectTaskRow)
            Return rowAccountProjectTaskRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAccountProjectTaskId(ByVal AccountProjectTaskId As Long) As AccountProjectTaskRow
            Return CType(Me.Rows.Find(New Object() {AccountProjectTaskId}),AccountProjectTaskRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AccountProjectTaskDataTable = CType(MyBase.Clone,AccountProjectTaskDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AccountProjectTaskDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAccountProjectId = MyBase.Columns("AccountProjectId")
            Me.columnTaskName = MyBase.Columns("TaskName")
            Me.columnTaskDescription = MyBase.Columns("TaskDescription")
            Me.columnAccountTaskTypeId = MyBase.Columns("AccountTaskTypeId")
            Me.columnCompletedPercent = MyBase.Columns("CompletedPercent")
            Me.columnCompleted = MyBase.Columns("Completed")
            Me.columnAccountProjectTaskId = MyBase.Columns("AccountProjectTaskId")
            Me.columnParentAccountProjectTaskId = MyBase.Columns("ParentAccountProjectTaskId")
            Me.columnCreatedOn = MyBase.Columns("CreatedOn")
            Me.columnCreatedByEmployeeId = MyBase.Columns("CreatedByEmployeeId")
            Me.columnModifiedOn = MyBase.Columns("ModifiedOn")
            Me.columnModifiedByEmployeeId = MyBase.Columns("ModifiedByEmployeeId")
            Me.columnDuration = MyBase.Columns("Duration")
            Me.columnDurationUnit = MyBase.Columns("DurationUnit")
            Me.columnDeadlineDate = MyBase.Columns("DeadlineDate")
            Me.columnIsParentTask = MyBase.Columns("IsParentTask")
            Me.columnIsForAllEmployees = MyBase.Columns("IsForAllEmployees")
            Me.columnTaskStatusId = MyBase.Columns("TaskStatusId")
            Me.columnAccountPriorityId = MyBase.Columns("AccountPriorityId")
            Me.columnAccountProjectMilestoneId = MyBase.Columns("AccountProjectMilestoneId")
            Me.columnIsReOpen = MyBase.Columns("IsReOpen")
            Me.columnEstimatedCost = MyBase.Columns("EstimatedCost")
            Me.columnEstimatedTimeSpentUnit = MyBase.Columns("EstimatedTimeSpentUnit")
            Me.columnEstimatedTimeSpent = MyBase.Columns("EstimatedTimeSpent")
            Me.columnIsBillable = MyBase.Columns("IsBillable")
            Me.columnIsDisabled = MyBase.Columns("IsDisabled")
            Me.columnTaskCode = MyBase.Columns("TaskCode")
            Me.columnIsForAllProjectTask = MyBase.Columns("IsForAllProjectTask")
            Me.columnAccountBillingRateId = MyBase.Columns("AccountBillingRateId")
            Me.columnAccountProjectTaskTemplateId = MyBase.Columns("AccountProjectTaskTemplateId")
            Me.columnEstimatedCurrencyId = MyBase.Columns("EstimatedCurrencyId")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnPredecessors = MyBase.Columns("Predecessors")
            Me.columnCustomField1 = MyBase.Columns("CustomField1")
            Me.columnCustomField2 = MyBase.Columns("CustomField2")
            Me.columnCustomField3 = MyBase.Columns("CustomField3")
            Me.columnCustomField4 = MyBase.Columns("CustomField4")
            Me.columnCustomField5 = MyBase.Columns("CustomField5")
            Me.columnCustomField6 = MyBase.Columns("CustomField6")
            Me.columnCustomField7 = MyBase.Columns("CustomField7")
            Me.columnCustomField8 = MyBase.Columns("CustomField8")
            Me.columnCustomField9 = MyBase.Columns("CustomField9")
            Me.columnCustomField10 = MyBase.Columns("CustomField10")
            Me.columnCustomField11 = MyBase.Columns("CustomField11")
            Me.columnCustomField12 = MyBase.Columns("CustomField12")
            Me.columnCustomField13 = MyBase.Columns("CustomField13")
            Me.columnCustomField14 = MyBase.Columns("CustomField14")
            Me.columnCustomField15 = MyBase.Columns("CustomField15")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAccountProjectId = New Global.System.Data.DataColumn("AccountProjectId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountProjectId)
            Me.columnTaskName = New Global.System.Data.DataColumn("TaskName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskName)
            Me.columnTaskDescription = New Global.System.Data.DataColumn("TaskDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskDescription)
            Me.columnAccountTaskTypeId = New Global.System.Data.DataColumn("AccountTaskTypeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountTaskTypeId)
            Me.columnCompletedPercent = New Global.System.Data.DataColumn("CompletedPercent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletedPercent)
            Me.columnCompleted = New Global.System.Data.DataColumn("Completed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompleted)
            Me.columnAccountProjectTaskId = New Global.System.Data.DataColumn("AccountProjectTaskId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountProjectTaskId)
            Me.columnParentAccountProjectTaskId = New Global.System.Data.DataColumn("ParentAccountProjectTaskId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentAccountProjectTaskId)
            Me.columnCreatedOn = New Global.System.Data.DataColumn("CreatedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedOn)
            Me.columnCreatedByEmployeeId = New Global.System.Data.DataColumn("CreatedByEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedByEmployeeId)
            Me.columnModifiedOn = New Global.System.Data.DataColumn("ModifiedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedOn)
            Me.columnModifiedByEmployeeId = New Global.System.Data.DataColumn("ModifiedByEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedByEmployeeId)
            Me.columnDuration = New Global.System.Data.DataColumn("Duration", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuration)
            Me.columnDurationUnit = New Global.System.Data.DataColumn("DurationUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDurationUnit)
            Me.columnDeadlineDate = New Global.System.Data.DataColumn("DeadlineDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeadlineDate)
            Me.columnIsParentTask = New Global.System.Data.DataColumn("IsParentTask", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsParentTask)
            Me.columnIsForAllEmployees = New Global.System.Data.DataColumn("IsForAllEmployees", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsForAllEmployees)
            Me.columnTaskStatusId = New Global.System.Data.DataColumn("TaskStatusId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskStatusId)
            Me.columnAccountPriorityId = New Global.System.Data.DataColumn("AccountPriorityId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountPriorityId)
            Me.columnAccountProjectMilestoneId = New Global.System.Data.DataColumn("AccountProjectMilestoneId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountProjectMilestoneId)
            Me.columnIsReOpen = New Global.System.Data.DataColumn("IsReOpen", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsReOpen)
            Me.columnEstimatedCost = New Global.System.Data.DataColumn("EstimatedCost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimatedCost)
            Me.columnEstimatedTimeSpentUnit = New Global.System.Data.DataColumn("EstimatedTimeSpentUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimatedTimeSpentUnit)
            Me.columnEstimatedTimeSpent = New Global.System.Data.DataColumn("EstimatedTimeSpent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimatedTimeSpent)
            Me.columnIsBillable = New Global.System.Data.DataColumn("IsBillable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsBillable)
            Me.columnIsDisabled = New Global.System.Data.DataColumn("IsDisabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDisabled)
            Me.columnTaskCode = New Global.System.Data.DataColumn("TaskCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskCode)
            Me.columnIsForAllProjectTask = New Global.System.Data.DataColumn("IsForAllProjectTask", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsForAllProjectTask)
            Me.columnAccountBillingRateId = New Global.System.Data.DataColumn("AccountBillingRateId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountBillingRateId)
            Me.columnAccountProjectTaskTemplateId = New Global.System.Data.DataColumn("AccountProjectTaskTemplateId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountProjectTaskTemplateId)
            Me.columnEstimatedCurrencyId = New Global.System.Data.DataColumn("EstimatedCurrencyId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimatedCurrencyId)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnPredecessors = New Global.System.Data.DataColumn("Predecessors", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPredecessors)
            Me.columnCustomField1 = New Global.System.Data.DataColumn("CustomField1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField1)
            Me.columnCustomField2 = New Global.System.Data.DataColumn("CustomField2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField2)
            Me.columnCustomField3 = New Global.System.Data.DataColumn("CustomField3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField3)
            Me.columnCustomField4 = New Global.System.Data.DataColumn("CustomField4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField4)
            Me.columnCustomField5 = New Global.System.Data.DataColumn("CustomField5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField5)
            Me.columnCustomField6 = New Global.System.Data.DataColumn("CustomField6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField6)
            Me.columnCustomField7 = New Global.System.Data.DataColumn("CustomField7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField7)
            Me.columnCustomField8 = New Global.System.Data.DataColumn("CustomField8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField8)
            Me.columnCustomField9 = New Global.System.Data.DataColumn("CustomField9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField9)
            Me.columnCustomField10 = New Global.System.Data.DataColumn("CustomField10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField10)
            Me.columnCustomField11 = New Global.System.Data.DataColumn("CustomField11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField11)
            Me.columnCustomField12 = New Global.System.Data.DataColumn("CustomField12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField12)
            Me.columnCustomField13 = New Global.System.Data.DataColumn("CustomField13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField13)
            Me.columnCustomField14 = New Global.System.Data.DataColumn("CustomField14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField14)
            Me.columnCustomField15 = New Global.System.Data.DataColumn("CustomField15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField15)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAccountProjectTaskId}, true))
            Me.columnAccountProjectId.AllowDBNull = false
            Me.columnTaskName.AllowDBNull = false
            Me.columnTaskName.MaxLength = 200
            Me.columnTaskDescription.AllowDBNull = false
            Me.columnTaskDescription.MaxLength = 4000
            Me.columnAccountTaskTypeId.AllowDBNull = false
            Me.columnCompleted.AllowDBNull = false
            Me.columnAccountProjectTaskId.AutoIncrement = true
            Me.columnAccountProjectTaskId.AllowDBNull = false
            Me.columnAccountProjectTaskId.ReadOnly = true
            Me.columnAccountProjectTaskId.Unique = true
            Me.columnDurationUnit.MaxLength = 20
            Me.columnAccountPriorityId.AllowDBNull = false
            Me.columnAccountProjectMilestoneId.AllowDBNull = false
            Me.columnIsReOpen.AllowDBNull = false
            Me.columnEstimatedTimeSpentUnit.MaxLength = 20
            Me.columnIsDisabled.AllowDBNull = false
            Me.columnTaskCode.MaxLength = 30
            Me.columnPredecessors.MaxLength = 50
            Me.columnCustomField1.MaxLength = 2000
            Me.columnCustomField2.MaxLength = 2000
            Me.columnCustomField3.MaxLength = 2000
            Me.columnCustomField4.MaxLength = 2000
            Me.columnCustomField5.MaxLength = 2000
            Me.columnCustomField6.MaxLength = 2000
            Me.columnCustomField7.MaxLength = 2000
            Me.columnCustomField8.MaxLength = 2000
            Me.columnCustomField9.MaxLength = 2000
            Me.columnCustomField10.MaxLength = 2000
            Me.columnCustomField11.MaxLength = 2000
            Me.columnCustomField12.MaxLength = 2000
            Me.columnCustomField13.MaxLength = 2000
            Me.columnCustomField14.MaxLength = 2000
            Me.columnCustomField15.MaxLength = 2000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAccountProjectTaskRow() As AccountProjectTaskRow
            Return CType(Me.NewRow,AccountProjectTaskRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AccountProjectTaskRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AccountProjectTaskRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AccountProjectTaskRowChangedEvent) Is Nothing) Then
                RaiseEvent AccountProjectTaskRowChanged(Me, New AccountProjectTaskRowChangeEvent(CType(e.Row,AccountProjectTaskRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AccountProjectTaskRowChangingEvent) Is Nothing) Then
                RaiseEvent AccountProjectTaskRowChanging(Me, New AccountProjectTaskRowChangeEvent(CType(e.Row,AccountProjectTaskRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AccountProjectTaskRowDeletedEvent) Is Nothing) Then
                RaiseEvent AccountProjectTaskRowDeleted(Me, New AccountProjectTaskRowChangeEvent(CType(e.Row,AccountProjectTaskRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AccountProjectTaskRowDeletingEvent) Is Nothing) Then
                RaiseEvent AccountProjectTaskRowDeleting(Me, New AccountProjectTaskRowChangeEvent(CType(e.Row,AccountProjectTaskRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAccountProjectTaskRow(ByVal row As AccountProjectTaskRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
