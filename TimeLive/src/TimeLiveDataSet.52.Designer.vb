Partial Public Class TimeLiveDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vueAccountProjectTaskEmployeeEmailRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountProjectTaskEmployeeEmail As vueAccountProjectTaskEmployeeEmailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskEmployeeEmail.FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstName' in table 'vueAccountProjectTaskEmployeeEmail' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskEmployeeEmail.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskEmployeeEmail.LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastName' in table 'vueAccountProjectTaskEmployeeEmail' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskEmployeeEmail.LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskEmployeeEmail.AccountEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountEmployeeId' in table 'vueAccountProjectTaskEmployeeEmai"& _ 
                            "l' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskEmployeeEmail.AccountEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskEmployeeEmail.AccountIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountId' in table 'vueAccountProjectTaskEmployeeEmail' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskEmployeeEmail.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskEmployeeEmail.ProjectCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectCode' in table 'vueAccountProjectTaskEmployeeEmail' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskEmployeeEmail.ProjectCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaskStatusId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskEmployeeEmail.TaskStatusIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskStatusId' in table 'vueAccountProjectTaskEmployeeEmail' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskEmployeeEmail.TaskStatusIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Completed() As Boolean
            Get
                Return CType(Me(Me.tablevueAccountProjectTaskEmployeeEmail.CompletedColumn),Boolean)
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskEmployeeEmail.CompletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskEmployeeEmail.ProjectNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectName' in table 'vueAccountProjectTaskEmployeeEmail' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskEmployeeEmail.ProjectNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskEmployeeEmail.EMailAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMailAddress' in table 'vueAccountProjectTaskEmployeeEmail' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskEmployeeEmail.EMailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaskDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskEmployeeEmail.TaskDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskDescription' in table 'vueAccountProjectTaskEmployeeEmail"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskEmployeeEmail.TaskDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaskStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskEmployeeEmail.TaskStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskStatus' in table 'vueAccountProjectTaskEmployeeEmail' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskEmployeeEmail.TaskStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaskType() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskEmployeeEmail.TaskTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskType' in table 'vueAccountProjectTaskEmployeeEmail' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskEmployeeEmail.TaskTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Priority() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskEmployeeEmail.PriorityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Priority' in table 'vueAccountProjectTaskEmployeeEmail' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskEmployeeEmail.PriorityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedByFirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskEmployeeEmail.CreatedByFirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedByFirstName' in table 'vueAccountProjectTaskEmployeeEmai"& _ 
                            "l' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskEmployeeEmail.CreatedByFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedByLastName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskEmployeeEmail.CreatedByLastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedByLastName' in table 'vueAccountProjectTaskEmployeeEmai"& _ 
                            "l' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskEmployeeEmail.CreatedByLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskEmployeeEmail.CreatedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedOn' in table 'vueAccountProjectTaskEmployeeEmail' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskEmployeeEmail.CreatedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MilestoneDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskEmployeeEmail.MilestoneDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MilestoneDescription' in table 'vueAccountProjectTaskEmployee"& _ 
                            "Email' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskEmployeeEmail.MilestoneDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Duration() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskEmployeeEmail.DurationColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Duration' in table 'vueAccountProjectTaskEmployeeEmail' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskEmployeeEmail.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DurationUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskEmployeeEmail.DurationUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DurationUnit' in table 'vueAccountProjectTaskEmployeeEmail' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskEmployeeEmail.DurationUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskEmployeeEmail.DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeadlineDate' in table 'vueAccountProjectTaskEmployeeEmail' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskEmployeeEmail.DeadlineDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompletedPercent() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskEmployeeEmail.CompletedPercentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompletedPercent' in table 'vueAccountProjectTaskEmployeeEmai"& _ 
                            "l' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskEmployeeEmail.CompletedPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsReOpen() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountProjectTaskEmployeeEmail.IsReOpenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsReOpen' in table 'vueAccountProjectTaskEmployeeEmail' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskEmployeeEmail.IsReOpenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFirstNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskEmployeeEmail.FirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFirstNameNull()
            Me(Me.tablevueAccountProjectTaskEmployeeEmail.FirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskEmployeeEmail.LastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastNameNull()
            Me(Me.tablevueAccountProjectTaskEmployeeEmail.LastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountEmployeeIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskEmployeeEmail.AccountEmployeeIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountEmployeeIdNull()
            Me(Me.tablevueAccountProjectTaskEmployeeEmail.AccountEmployeeIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskEmployeeEmail.AccountIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountIdNull()
            Me(Me.tablevueAccountProjectTaskEmployeeEmail.AccountIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProjectCodeNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskEmployeeEmail.ProjectCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProjectCodeNull()
            Me(Me.tablevueAccountProjectTaskEmployeeEmail.ProjectCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTaskStatusIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskEmployeeEmail.TaskStatusIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTaskStatusIdNull()
            Me(Me.tablevueAccountProjectTaskEmployeeEmail.TaskStatusIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProjectNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskEmployeeEmail.ProjectNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProjectNameNull()
            Me(Me.tablevueAccountProjectTaskEmployeeEmail.ProjectNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEMailAddressNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskEmployeeEmail.EMailAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEMailAddressNull()
            Me(Me.tablevueAccountProjectTaskEmployeeEmail.EMailAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTaskDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskEmployeeEmail.TaskDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTaskDescriptionNull()
            Me(Me.tablevueAccountProjectTaskEmployeeEmail.TaskDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTaskStatusNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskEmployeeEmail.TaskStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTaskStatusNull()
            Me(Me.tablevueAccountProjectTaskEmployeeEmail.TaskStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTaskTypeNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskEmployeeEmail.TaskTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTaskTypeNull()
            Me(Me.tablevueAccountProjectTaskEmployeeEmail.TaskTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPriorityNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskEmployeeEmail.PriorityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPriorityNull()
            Me(Me.tablevueAccountProjectTaskEmployeeEmail.PriorityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCreatedByFirstNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskEmployeeEmail.CreatedByFirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCreatedByFirstNameNull()
            Me(Me.tablevueAccountProjectTaskEmployeeEmail.CreatedByFirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCreatedByLastNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskEmployeeEmail.CreatedByLastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCreatedByLastNameNull()
            Me(Me.tablevueAccountProjectTaskEmployeeEmail.CreatedByLastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCreatedOnNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskEmployeeEmail.CreatedOnColumn)
        End Function
        
    End Class
    
End Class
