Option Strict Off
Option Explicit On

Partial Public Class TimeLiveDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountProjectTaskWithPreferencesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectTaskId() As Long
            Get
                Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.AccountProjectTaskIdColumn),Long)
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.AccountProjectTaskIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.AccountProjectIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.AccountProjectIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParentAccountProjectTaskId() As Long
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.ParentAccountProjectTaskIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentAccountProjectTaskId' in table 'vueAccountProjectTaskWithP"& _ 
                            "references' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.ParentAccountProjectTaskIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaskName() As String
            Get
                Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.TaskNameColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.TaskNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaskDescription() As String
            Get
                Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.TaskDescriptionColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.TaskDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTaskTypeId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.AccountTaskTypeIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.AccountTaskTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Duration() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.DurationColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Duration' in table 'vueAccountProjectTaskWithPreferences' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DurationUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.DurationUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DurationUnit' in table 'vueAccountProjectTaskWithPreferences' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.DurationUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeadlineDate' in table 'vueAccountProjectTaskWithPreferences' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.DeadlineDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompletedPercent() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.CompletedPercentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompletedPercent' in table 'vueAccountProjectTaskWithPreferences"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.CompletedPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Completed() As Boolean
            Get
                Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.CompletedColumn),Boolean)
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.CompletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsParentTask() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.IsParentTaskColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsParentTask' in table 'vueAccountProjectTaskWithPreferences' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.IsParentTaskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsForAllEmployees() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.IsForAllEmployeesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsForAllEmployees' in table 'vueAccountProjectTaskWithPreferences'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.IsForAllEmployeesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountPriorityId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.AccountPriorityIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.AccountPriorityIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaskStatusId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.TaskStatusIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskStatusId' in table 'vueAccountProjectTaskWithPreferences' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.TaskStatusIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectMilestoneId() As Long
            Get
                Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.AccountProjectMilestoneIdColumn),Long)
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.AccountProjectMilestoneIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.CreatedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedOn' in table 'vueAccountProjectTaskWithPreferences' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.CreatedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedByEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.CreatedByEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedByEmployeeId' in table 'vueAccountProjectTaskWithPreferenc"& _ 
                            "es' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.CreatedByEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.ModifiedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedOn' in table 'vueAccountProjectTaskWithPreferences' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.ModifiedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedByEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.ModifiedByEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedByEmployeeId' in table 'vueAccountProjectTaskWithPreferenc"& _ 
                            "es' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.ModifiedByEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedByFirstName() As String
            Get
                Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.CreatedByFirstNameColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.CreatedByFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedByLastName() As String
            Get
                Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.CreatedByLastNameColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.CreatedByLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MilestoneDescription() As String
            Get
                Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.MilestoneDescriptionColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.MilestoneDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaskType() As String
            Get
                Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.TaskTypeColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.TaskTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.StatusColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectName() As String
            Get
                Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.ProjectNameColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.ProjectNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectDescription() As String
            Get
                Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.ProjectDescriptionColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.ProjectDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirstName() As String
            Get
                Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.FirstNameColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastName() As String
            Get
                Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.LastNameColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailAddress() As String
            Get
                Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.EMailAddressColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.EMailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SendEMailOfActivityAssignToMe() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.SendEMailOfActivityAssignToMeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SendEMailOfActivityAssignToMe' in table 'vueAccountProjectTaskWit"& _ 
                            "hPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.SendEMailOfActivityAssignToMeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SendEMailOfAllProjectActivities() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskWithPreferences.SendEMailOfAllProjectActivitiesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SendEMailOfAllProjectActivities' in table 'vueAccountProjectTaskW"& _ 
                            "ithPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskWithPreferences.SendEMailOfAllProjectActivitiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParentAccountProjectTaskIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskWithPreferences.ParentAccountProjectTaskIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParentAccountProjectTaskIdNull()
            Me(Me.tablevueAccountProjectTaskWithPreferences.ParentAccountProjectTaskIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDurationNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskWithPreferences.DurationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDurationNull()
            Me(Me.tablevueAccountProjectTaskWithPreferences.DurationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDurationUnitNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskWithPreferences.DurationUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDurationUnitNull()
            Me(Me.tablevueAccountProjectTaskWithPreferences.DurationUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskWithPreferences.DeadlineDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeadlineDateNull()
            Me(Me.tablevueAccountProjectTaskWithPreferences.DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompletedPercentNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskWithPreferences.CompletedPercentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompletedPercentNull()
            Me(Me.tablevueAccountProjectTaskWithPreferences.CompletedPercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsParentTaskNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskWithPreferences.IsParentTaskColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsParentTaskNull()
            Me(Me.tablevueAccountProjectTaskWithPreferences.IsParentTaskColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsForAllEmployeesNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskWithPreferences.IsForAllEmployeesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsForAllEmployeesNull()
            Me(Me.tablevueAccountProjectTaskWithPreferences.IsForAllEmployeesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTaskStatusIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskWithPreferences.TaskStatusIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTaskStatusIdNull()
            Me(Me.tablevueAccountProjectTaskWithPreferences.TaskStatusIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCreatedOnNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskWithPreferences.CreatedOnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCreatedOnNull()
            Me(Me.tablevueAccountProjectTaskWithPreferences.CreatedOnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCreatedByEmployeeIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskWithPreferences.CreatedByEmployeeIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCreatedByEmployeeIdNull()
            Me(Me.tablevueAccountProjectTaskWithPreferences.CreatedByEmployeeIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsModifiedOnNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskWithPreferences.ModifiedOnColumn)
        End Function
        
    End Class
    
End Class
