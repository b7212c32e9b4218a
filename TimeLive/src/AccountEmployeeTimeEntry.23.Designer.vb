Option Strict Off
Option Explicit On

Partial Public Class AccountEmployeeTimeEntry
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueTimesheetOverdueNotificationWithPreferenceForAdministratorRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Role() As String
            Get
                Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.RoleColumn),String)
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.RoleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimesheetOverdueAfterDays() As Short
            Get
                Try
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.TimesheetOverdueAfterDaysColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimesheetOverdueAfterDays' in table 'vueTimesheetOverdueNotifica"& _ 
                            "tionWithPreferenceForAdministrator' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.TimesheetOverdueAfterDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemTimesheetPeriodType() As String
            Get
                Try
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.SystemTimesheetPeriodTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemTimesheetPeriodType' in table 'vueTimesheetOverdueNotific"& _ 
                            "ationWithPreferenceForAdministrator' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.SystemTimesheetPeriodTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WeekStartDay() As Byte
            Get
                Try
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.WeekStartDayColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeekStartDay' in table 'vueTimesheetOverdueNotificationWithPrefer"& _ 
                            "enceForAdministrator' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.WeekStartDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemInitialDayOfFirstPeriod() As Short
            Get
                Try
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.SystemInitialDayOfFirstPeriodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemInitialDayOfFirstPeriod' in table 'vueTimesheetOverdueNot"& _ 
                            "ificationWithPreferenceForAdministrator' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.SystemInitialDayOfFirstPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemInitialDayOfLastPeriod() As Short
            Get
                Try
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.SystemInitialDayOfLastPeriodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemInitialDayOfLastPeriod' in table 'vueTimesheetOverdueNot"& _ 
                            "ificationWithPreferenceForAdministrator' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.SystemInitialDayOfLastPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InitialDayOfTheMonth() As Short
            Get
                Try
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.InitialDayOfTheMonthColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InitialDayOfTheMonth' in table 'vueTimesheetOverdueNotificatio"& _ 
                            "nWithPreferenceForAdministrator' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.InitialDayOfTheMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsScheduledEmailSendTimeNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.ScheduledEmailSendTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetScheduledEmailSendTimeNull()
            Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.ScheduledEmailSendTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployeeNameNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.EmployeeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployeeNameNull()
            Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.EmployeeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastScheduledEmailSentTimeNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.LastScheduledEmailSentTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastScheduledEmailSentTimeNull()
            Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.LastScheduledEmailSentTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCultureInfoNameNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.CultureInfoNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCultureInfoNameNull()
            Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.CultureInfoNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTimesheetOverdueAfterDaysNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.TimesheetOverdueAfterDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTimesheetOverdueAfterDaysNull()
            Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.TimesheetOverdueAfterDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSystemTimesheetPeriodTypeNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.SystemTimesheetPeriodTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSystemTimesheetPeriodTypeNull()
            Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.SystemTimesheetPeriodTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWeekStartDayNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.WeekStartDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWeekStartDayNull()
            Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.WeekStartDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSystemInitialDayOfFirstPeriodNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.SystemInitialDayOfFirstPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSystemInitialDayOfFirstPeriodNull()
            Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.SystemInitialDayOfFirstPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSystemInitialDayOfLastPeriodNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.SystemInitialDayOfLastPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSystemInitialDayOfLastPeriodNull()
            Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.SystemInitialDayOfLastPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInitialDayOfTheMonthNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.InitialDayOfTheMonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInitialDayOfTheMonthNull()
            Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.InitialDayOfTheMonthColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager As vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager = CType(Me.Table,vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScheduledEmailSendTime() As Date
            Get
                Try
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.ScheduledEmailSendTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScheduledEmailSendTime' in table 'vueTimesheetOverdueNotificati"& _ 
                            "onWithPreferenceForEmployeeManager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.ScheduledEmailSendTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeName() As String
            Get
                Try
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.EmployeeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeName' in table 'vueTimesheetOverdueNotificationWithPrefe"& _ 
                            "renceForEmployeeManager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.EmployeeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CultureInfoName() As String
            Get
                Try
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.CultureInfoNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CultureInfoName' in table 'vueTimesheetOverdueNotificationWithPre"& _ 
                            "ferenceForEmployeeManager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.CultureInfoNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimesheetOverdueAfterDays() As Short
            Get
                Try
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.TimesheetOverdueAfterDaysColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimesheetOverdueAfterDays' in table 'vueTimesheetOverdueNotifica"& _ 
                            "tionWithPreferenceForEmployeeManager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.TimesheetOverdueAfterDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeId() As Integer
            Get
                Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.AccountEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.AccountEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailAddress() As String
            Get
                Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.EMailAddressColumn),String)
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.EMailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastScheduledEmailSentTime() As Date
            Get
                Try
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.LastScheduledEmailSentTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastScheduledEmailSentTime' in table 'vueTimesheetOverdueNotific"& _ 
                            "ationWithPreferenceForEmployeeManager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.LastScheduledEmailSentTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemTimesheetPeriodType() As String
            Get
                Try
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.SystemTimesheetPeriodTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemTimesheetPeriodType' in table 'vueTimesheetOverdueNotific"& _ 
                            "ationWithPreferenceForEmployeeManager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.SystemTimesheetPeriodTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WeekStartDay() As Byte
            Get
                Try
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.WeekStartDayColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeekStartDay' in table 'vueTimesheetOverdueNotificationWithPrefer"& _ 
                            "enceForEmployeeManager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.WeekStartDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemInitialDayOfFirstPeriod() As Short
            Get
                Try
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.SystemInitialDayOfFirstPeriodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemInitialDayOfFirstPeriod' in table 'vueTimesheetOverdueNot"& _ 
                            "ificationWithPreferenceForEmployeeManager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.SystemInitialDayOfFirstPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemInitialDayOfLastPeriod() As Short
            Get
                Try
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.SystemInitialDayOfLastPeriodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemInitialDayOfLastPeriod' in table 'vueTimesheetOverdueNot"& _ 
                            "ificationWithPreferenceForEmployeeManager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.SystemInitialDayOfLastPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InitialDayOfTheMonth() As Short
            Get
                Try
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.InitialDayOfTheMonthColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InitialDayOfTheMonth' in table 'vueTimesheetOverdueNotificatio"& _ 
                            "nWithPreferenceForEmployeeManager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.InitialDayOfTheMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsScheduledEmailSendTimeNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.ScheduledEmailSendTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetScheduledEmailSendTimeNull()
            Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.ScheduledEmailSendTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployeeNameNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.EmployeeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployeeNameNull()
            Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.EmployeeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCultureInfoNameNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.CultureInfoNameColumn)
        End Function
        
    End Class
    
End Class
