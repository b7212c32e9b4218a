Option Strict Off
Option Explicit On

Partial Public Class TimeLiveDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AccountProjectTaskRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsForAllEmployees() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.IsForAllEmployeesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsForAllEmployees' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.IsForAllEmployeesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaskStatusId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.TaskStatusIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskStatusId' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.TaskStatusIdColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property AccountPriorityId() As Integer
			Get
				Return CType(Me(Me.tableAccountProjectTask.AccountPriorityIdColumn), Integer)
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableAccountProjectTask.AccountPriorityIdColumn) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectMilestoneId() As Long
            Get
                Return CType(Me(Me.tableAccountProjectTask.AccountProjectMilestoneIdColumn),Long)
            End Get
            Set
                Me(Me.tableAccountProjectTask.AccountProjectMilestoneIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsReOpen() As Boolean
            Get
                Return CType(Me(Me.tableAccountProjectTask.IsReOpenColumn),Boolean)
            End Get
            Set
                Me(Me.tableAccountProjectTask.IsReOpenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EstimatedCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.EstimatedCostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstimatedCost' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.EstimatedCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EstimatedTimeSpentUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.EstimatedTimeSpentUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstimatedTimeSpentUnit' in table 'AccountProjectTask' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.EstimatedTimeSpentUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EstimatedTimeSpent() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.EstimatedTimeSpentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstimatedTimeSpent' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.EstimatedTimeSpentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsBillable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.IsBillableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsBillable' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.IsBillableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsDisabled() As Boolean
            Get
                Return CType(Me(Me.tableAccountProjectTask.IsDisabledColumn),Boolean)
            End Get
            Set
                Me(Me.tableAccountProjectTask.IsDisabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaskCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.TaskCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskCode' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.TaskCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsForAllProjectTask() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.IsForAllProjectTaskColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsForAllProjectTask' in table 'AccountProjectTask' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.IsForAllProjectTaskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountBillingRateId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.AccountBillingRateIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountBillingRateId' in table 'AccountProjectTask' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.AccountBillingRateIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectTaskTemplateId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.AccountProjectTaskTemplateIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountProjectTaskTemplateId' in table 'AccountProjectTask' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.AccountProjectTaskTemplateIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EstimatedCurrencyId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.EstimatedCurrencyIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstimatedCurrencyId' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.EstimatedCurrencyIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDate' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Predecessors() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.PredecessorsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Predecessors' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.PredecessorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.CustomField1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField1' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.CustomField1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.CustomField2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField2' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.CustomField2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.CustomField3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField3' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.CustomField3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.CustomField4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField4' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.CustomField4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField5() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.CustomField5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField5' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.CustomField5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField6() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.CustomField6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField6' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.CustomField6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField7() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.CustomField7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField7' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.CustomField7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField8() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.CustomField8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField8' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.CustomField8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField9() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.CustomField9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField9' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.CustomField9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField10() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.CustomField10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField10' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.CustomField10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField11() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.CustomField11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField11' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.CustomField11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField12() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.CustomField12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField12' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.CustomField12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField13() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.CustomField13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField13' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.CustomField13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField14() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.CustomField14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField14' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.CustomField14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField15() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectTask.CustomField15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomField15' in table 'AccountProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTask.CustomField15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectRow() As AccountProjectRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountProjectTask_AccountProject")),AccountProjectRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountProjectTask_AccountProject"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTaskTypeRow() As AccountTaskTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountProjectTask_AccountTaskType")),AccountTaskTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountProjectTask_AccountTaskType"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectMilestoneRow() As AccountProjectMilestoneRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountProjectTask_AccountProjectTask")),AccountProjectMilestoneRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountProjectTask_AccountProjectTask"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountPriorityRow() As AccountPriorityRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountProjectTask_AccountPriority")),AccountPriorityRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountProjectTask_AccountPriority"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountStatusRow() As AccountStatusRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountProjectTask_AccountStatus")),AccountStatusRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountProjectTask_AccountStatus"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectTaskRowParent() As AccountProjectTaskRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountProjectTask_AccountProjectTask1")),AccountProjectTaskRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountProjectTask_AccountProjectTask1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectTimesheetRow() As AccountProjectTimesheetRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountProjectTask_AccountProject1")),AccountProjectTimesheetRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountProjectTask_AccountProject1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompletedPercentNull() As Boolean
            Return Me.IsNull(Me.tableAccountProjectTask.CompletedPercentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompletedPercentNull()
            Me(Me.tableAccountProjectTask.CompletedPercentColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
