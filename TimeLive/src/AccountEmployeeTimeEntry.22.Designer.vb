Option Strict Off
Option Explicit On

Partial Public Class AccountEmployeeTimeEntry
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueTimesheetSummaryPendingApprovalForEmailWithPreferenceGrouped As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreferenceGrouped = CType(Me.Table,vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeTimeEntryPeriodId() As Global.System.Guid
            Get
                Return CType(Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreferenceGrouped.AccountEmployeeTimeEntryPeriodIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreferenceGrouped.AccountEmployeeTimeEntryPeriodIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApproverEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreferenceGrouped.ApproverEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApproverEmployeeId' in table 'vueTimesheetSummaryPendingApprovalFo"& _ 
                            "rEmailWithPreferenceGrouped' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreferenceGrouped.ApproverEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsApproverEmployeeIdNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreferenceGrouped.ApproverEmployeeIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetApproverEmployeeIdNull()
            Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreferenceGrouped.ApproverEmployeeIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vueTimesheetOverdueNotificationWithPreferenceRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueTimesheetOverdueNotificationWithPreference As vueTimesheetOverdueNotificationWithPreferenceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueTimesheetOverdueNotificationWithPreference = CType(Me.Table,vueTimesheetOverdueNotificationWithPreferenceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScheduledEmailSendTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreference.ScheduledEmailSendTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScheduledEmailSendTime' in table 'vueTimesheetOverdueNotificatio"& _ 
                            "nWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreference.ScheduledEmailSendTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreference.EmployeeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeName' in table 'vueTimesheetOverdueNotificationWithPrefer"& _ 
                            "ence' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreference.EmployeeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeId() As Integer
            Get
                Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreference.AccountEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreference.AccountEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreference.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreference.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailAddress() As String
            Get
                Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreference.EMailAddressColumn),String)
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreference.EMailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastScheduledEmailSentTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreference.LastScheduledEmailSentTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastScheduledEmailSentTime' in table 'vueTimesheetOverdueNotific"& _ 
                            "ationWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreference.LastScheduledEmailSentTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CultureInfoName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreference.CultureInfoNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CultureInfoName' in table 'vueTimesheetOverdueNotificationWithPr"& _ 
                            "eference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreference.CultureInfoNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimesheetOverdueAfterDays() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreference.TimesheetOverdueAfterDaysColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimesheetOverdueAfterDays' in table 'vueTimesheetOverdueNotificati"& _ 
                            "onWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreference.TimesheetOverdueAfterDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemTimesheetPeriodType() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreference.SystemTimesheetPeriodTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemTimesheetPeriodType' in table 'vueTimesheetOverdueNotifica"& _ 
                            "tionWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreference.SystemTimesheetPeriodTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WeekStartDay() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreference.WeekStartDayColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeekStartDay' in table 'vueTimesheetOverdueNotificationWithPrefer"& _ 
                            "ence' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreference.WeekStartDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemInitialDayOfFirstPeriod() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreference.SystemInitialDayOfFirstPeriodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemInitialDayOfFirstPeriod' in table 'vueTimesheetOverdueNotif"& _ 
                            "icationWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreference.SystemInitialDayOfFirstPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemInitialDayOfLastPeriod() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreference.SystemInitialDayOfLastPeriodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemInitialDayOfLastPeriod' in table 'vueTimesheetOverdueNotifi"& _ 
                            "cationWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreference.SystemInitialDayOfLastPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InitialDayOfTheMonth() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreference.InitialDayOfTheMonthColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InitialDayOfTheMonth' in table 'vueTimesheetOverdueNotification"& _ 
                            "WithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreference.InitialDayOfTheMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsScheduledEmailSendTimeNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetOverdueNotificationWithPreference.ScheduledEmailSendTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetScheduledEmailSendTimeNull()
            Me(Me.tablevueTimesheetOverdueNotificationWithPreference.ScheduledEmailSendTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployeeNameNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetOverdueNotificationWithPreference.EmployeeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployeeNameNull()
            Me(Me.tablevueTimesheetOverdueNotificationWithPreference.EmployeeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastScheduledEmailSentTimeNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetOverdueNotificationWithPreference.LastScheduledEmailSentTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastScheduledEmailSentTimeNull()
            Me(Me.tablevueTimesheetOverdueNotificationWithPreference.LastScheduledEmailSentTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCultureInfoNameNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetOverdueNotificationWithPreference.CultureInfoNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCultureInfoNameNull()
            Me(Me.tablevueTimesheetOverdueNotificationWithPreference.CultureInfoNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTimesheetOverdueAfterDaysNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetOverdueNotificationWithPreference.TimesheetOverdueAfterDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTimesheetOverdueAfterDaysNull()
            Me(Me.tablevueTimesheetOverdueNotificationWithPreference.TimesheetOverdueAfterDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSystemTimesheetPeriodTypeNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetOverdueNotificationWithPreference.SystemTimesheetPeriodTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSystemTimesheetPeriodTypeNull()
            Me(Me.tablevueTimesheetOverdueNotificationWithPreference.SystemTimesheetPeriodTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWeekStartDayNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetOverdueNotificationWithPreference.WeekStartDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWeekStartDayNull()
            Me(Me.tablevueTimesheetOverdueNotificationWithPreference.WeekStartDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSystemInitialDayOfFirstPeriodNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetOverdueNotificationWithPreference.SystemInitialDayOfFirstPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSystemInitialDayOfFirstPeriodNull()
            Me(Me.tablevueTimesheetOverdueNotificationWithPreference.SystemInitialDayOfFirstPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSystemInitialDayOfLastPeriodNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetOverdueNotificationWithPreference.SystemInitialDayOfLastPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSystemInitialDayOfLastPeriodNull()
            Me(Me.tablevueTimesheetOverdueNotificationWithPreference.SystemInitialDayOfLastPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInitialDayOfTheMonthNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetOverdueNotificationWithPreference.InitialDayOfTheMonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInitialDayOfTheMonthNull()
            Me(Me.tablevueTimesheetOverdueNotificationWithPreference.InitialDayOfTheMonthColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vueTimesheetOverdueNotificationWithPreferenceForAdministratorRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator As vueTimesheetOverdueNotificationWithPreferenceForAdministratorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator = CType(Me.Table,vueTimesheetOverdueNotificationWithPreferenceForAdministratorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScheduledEmailSendTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.ScheduledEmailSendTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScheduledEmailSendTime' in table 'vueTimesheetOverdueNotificatio"& _ 
                            "nWithPreferenceForAdministrator' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.ScheduledEmailSendTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.EmployeeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeName' in table 'vueTimesheetOverdueNotificationWithPrefer"& _ 
                            "enceForAdministrator' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.EmployeeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeId() As Integer
            Get
                Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.AccountEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.AccountEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailAddress() As String
            Get
                Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.EMailAddressColumn),String)
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.EMailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastScheduledEmailSentTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.LastScheduledEmailSentTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastScheduledEmailSentTime' in table 'vueTimesheetOverdueNotific"& _ 
                            "ationWithPreferenceForAdministrator' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.LastScheduledEmailSentTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CultureInfoName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.CultureInfoNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CultureInfoName' in table 'vueTimesheetOverdueNotificationWithPr"& _ 
                            "eferenceForAdministrator' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.CultureInfoNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
