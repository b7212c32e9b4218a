Option Strict Off
Option Explicit On

Partial Public Class TimeLiveDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountEmployeeTimeEntry1Row
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountEmployeeTimeEntry1 As vueAccountEmployeeTimeEntry1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalMinutes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.TotalMinutesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalMinutes' in table 'vueAccountEmployeeTimeEntry1' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.TotalMinutesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillingRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.BillingRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingRate' in table 'vueAccountEmployeeTimeEntry1' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.BillingRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectTaskId() As Long
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.AccountProjectTaskIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountProjectTaskId' in table 'vueAccountEmployeeTimeEntry1"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.AccountProjectTaskIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountPartyId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.AccountPartyIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountPartyId' in table 'vueAccountEmployeeTimeEntry1' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.AccountPartyIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartyName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.PartyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartyName' in table 'vueAccountEmployeeTimeEntry1' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.PartyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalTime() As Date
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.TotalTimeColumn),Date)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.TotalTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Approved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.ApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Approved' in table 'vueAccountEmployeeTimeEntry1' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.ApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TeamLeadApproved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.TeamLeadApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TeamLeadApproved' in table 'vueAccountEmployeeTimeEntry1' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.TeamLeadApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectManagerApproved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.ProjectManagerApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectManagerApproved' in table 'vueAccountEmployeeTimeEntry"& _ 
                            "1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.ProjectManagerApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdministratorApproved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.AdministratorApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdministratorApproved' in table 'vueAccountEmployeeTimeEntry1"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.AdministratorApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeTimeEntryId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.AccountEmployeeTimeEntryIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.AccountEmployeeTimeEntryIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.StartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartTime' in table 'vueAccountEmployeeTimeEntry1' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.StartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.EndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndTime' in table 'vueAccountEmployeeTimeEntry1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.EndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'vueAccountEmployeeTimeEntry1' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WeekDay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.WeekDayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeekDay' in table 'vueAccountEmployeeTimeEntry1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.WeekDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillingType() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.BillingTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingType' in table 'vueAccountEmployeeTimeEntry1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.BillingTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rejected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.RejectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rejected' in table 'vueAccountEmployeeTimeEntry1' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.RejectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Submitted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.SubmittedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Submitted' in table 'vueAccountEmployeeTimeEntry1' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.SubmittedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeEntryStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.TimeEntryStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeEntryStartDate' in table 'vueAccountEmployeeTimeEntry1' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.TimeEntryStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeEntryEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.TimeEntryEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeEntryEndDate' in table 'vueAccountEmployeeTimeEntry1' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.TimeEntryEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeEntryViewType() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.TimeEntryViewTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeEntryViewType' in table 'vueAccountEmployeeTimeEntry1' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.TimeEntryViewTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeTimeEntryPeriodId() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.AccountEmployeeTimeEntryPeriodIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountEmployeeTimeEntryPeriodId' in table 'vueAccountEmployee"& _ 
                            "TimeEntry1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.AccountEmployeeTimeEntryPeriodIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeTimeEntryApprovalProjectId() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.AccountEmployeeTimeEntryApprovalProjectIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountEmployeeTimeEntryApprovalProjectId' in table 'vueAccount"& _ 
                            "EmployeeTimeEntry1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.AccountEmployeeTimeEntryApprovalProjectIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Percentage() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.PercentageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Percentage' in table 'vueAccountEmployeeTimeEntry1' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.PercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hours() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntry1.HoursColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hours' in table 'vueAccountEmployeeTimeEntry1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntry1.HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployeeNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntry1.EmployeeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployeeNameNull()
            Me(Me.tablevueAccountEmployeeTimeEntry1.EmployeeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProjectNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntry1.ProjectNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProjectNameNull()
            Me(Me.tablevueAccountEmployeeTimeEntry1.ProjectNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTaskNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntry1.TaskNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTaskNameNull()
            Me(Me.tablevueAccountEmployeeTimeEntry1.TaskNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountProjectIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntry1.AccountProjectIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountProjectIdNull()
            Me(Me.tablevueAccountEmployeeTimeEntry1.AccountProjectIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalMinutesNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntry1.TotalMinutesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalMinutesNull()
            Me(Me.tablevueAccountEmployeeTimeEntry1.TotalMinutesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBillingRateNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntry1.BillingRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBillingRateNull()
            Me(Me.tablevueAccountEmployeeTimeEntry1.BillingRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountProjectTaskIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntry1.AccountProjectTaskIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountProjectTaskIdNull()
            Me(Me.tablevueAccountEmployeeTimeEntry1.AccountProjectTaskIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountPartyIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntry1.AccountPartyIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountPartyIdNull()
            Me(Me.tablevueAccountEmployeeTimeEntry1.AccountPartyIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPartyNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntry1.PartyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPartyNameNull()
            Me(Me.tablevueAccountEmployeeTimeEntry1.PartyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsApprovedNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntry1.ApprovedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetApprovedNull()
            Me(Me.tablevueAccountEmployeeTimeEntry1.ApprovedColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
