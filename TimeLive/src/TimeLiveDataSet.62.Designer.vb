Option Strict Off
Option Explicit On

Partial Public Class TimeLiveDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference As vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.EmployeeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeName' in table 'vueAccountEmployeeTimeEntryPendingNot"& _ 
                            "ificationEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.EmployeeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.AccountEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.AccountEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailAddress() As String
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.EMailAddressColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.EMailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Monday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.MondayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Monday' in table 'vueAccountEmployeeTimeEntryPendingNotificati"& _ 
                            "onEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.MondayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tuesday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.TuesdayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tuesday' in table 'vueAccountEmployeeTimeEntryPendingNotifica"& _ 
                            "tionEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.TuesdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Wednesday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.WednesdayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wednesday' in table 'vueAccountEmployeeTimeEntryPendingNotifi"& _ 
                            "cationEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.WednesdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Thursday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.ThursdayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Thursday' in table 'vueAccountEmployeeTimeEntryPendingNotifica"& _ 
                            "tionEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.ThursdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Friday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.FridayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Friday' in table 'vueAccountEmployeeTimeEntryPendingNotificat"& _ 
                            "ionEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.FridayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Saturday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.SaturdayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Saturday' in table 'vueAccountEmployeeTimeEntryPendingNotifica"& _ 
                            "tionEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.SaturdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sunday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.SundayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sunday' in table 'vueAccountEmployeeTimeEntryPendingNotificati"& _ 
                            "onEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.SundayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoursPerDay() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.HoursPerDayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoursPerDay' in table 'vueAccountEmployeeTimeEntryPendingNotif"& _ 
                            "icationEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.HoursPerDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeWeekStartDay() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.EmployeeWeekStartDayColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeWeekStartDay' in table 'vueAccountEmployeeTimeEntryPen"& _ 
                            "dingNotificationEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.EmployeeWeekStartDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemTimesheetPeriodTypeId() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.SystemTimesheetPeriodTypeIdColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemTimesheetPeriodTypeId' in table 'vueAccountEmployeeTime"& _ 
                            "EntryPendingNotificationEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.SystemTimesheetPeriodTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemInitialDaysOfThePeriodId() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.SystemInitialDaysOfThePeriodIdColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemInitialDaysOfThePeriodId' in table 'vueAccountEmployeeT"& _ 
                            "imeEntryPendingNotificationEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.SystemInitialDaysOfThePeriodIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InitialDayOfTheMonth() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.InitialDayOfTheMonthColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InitialDayOfTheMonth' in table 'vueAccountEmployeeTimeEntryPend"& _ 
                            "ingNotificationEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.InitialDayOfTheMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemTimesheetPeriodType() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.SystemTimesheetPeriodTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemTimesheetPeriodType' in table 'vueAccountEmployeeTimeEn"& _ 
                            "tryPendingNotificationEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.SystemTimesheetPeriodTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemInitialDaysOfThePeriod() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.SystemInitialDaysOfThePeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemInitialDaysOfThePeriod' in table 'vueAccountEmployeeTim"& _ 
                            "eEntryPendingNotificationEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.SystemInitialDaysOfThePeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemInitialDayOfFirstPeriod() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.SystemInitialDayOfFirstPeriodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemInitialDayOfFirstPeriod' in table 'vueAccountEmployeeTim"& _ 
                            "eEntryPendingNotificationEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.SystemInitialDayOfFirstPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemInitialDayOfLastPeriod() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.SystemInitialDayOfLastPeriodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemInitialDayOfLastPeriod' in table 'vueAccountEmployeeTime"& _ 
                            "EntryPendingNotificationEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.SystemInitialDayOfLastPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CultureInfoName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.CultureInfoNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CultureInfoName' in table 'vueAccountEmployeeTimeEntryPendingNo"& _ 
                            "tificationEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.CultureInfoNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsScheduledEmailSendTimeNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.ScheduledEmailSendTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetScheduledEmailSendTimeNull()
            Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.ScheduledEmailSendTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastScheduledEmailSentTimeNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.LastScheduledEmailSentTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastScheduledEmailSentTimeNull()
            Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.LastScheduledEmailSentTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployeeNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.EmployeeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployeeNameNull()
            Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.EmployeeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMondayNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.MondayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMondayNull()
            Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.MondayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTuesdayNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.TuesdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTuesdayNull()
            Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.TuesdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWednesdayNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.WednesdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWednesdayNull()
            Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.WednesdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsThursdayNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.ThursdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetThursdayNull()
            Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.ThursdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFridayNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.FridayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFridayNull()
            Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.FridayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaturdayNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.SaturdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaturdayNull()
            Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.SaturdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSundayNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.SundayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSundayNull()
            Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.SundayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHoursPerDayNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.HoursPerDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHoursPerDayNull()
            Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.HoursPerDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployeeWeekStartDayNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.EmployeeWeekStartDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployeeWeekStartDayNull()
            Me(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.EmployeeWeekStartDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSystemTimesheetPeriodTypeIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreference.SystemTimesheetPeriodTypeIdColumn)
        End Function
        
    End Class
    
End Class
