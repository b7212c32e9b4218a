Partial Public Class AccountEmployee
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountEmployeeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowProjectNameInTask() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ShowProjectNameInTaskColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowProjectNameInTask' in table 'vueAccountEmployee' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ShowProjectNameInTaskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowClientNameInTask() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ShowClientNameInTaskColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowClientNameInTask' in table 'vueAccountEmployee' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ShowClientNameInTaskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsShowElectronicSign() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.IsShowElectronicSignColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsShowElectronicSign' in table 'vueAccountEmployee' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.IsShowElectronicSignColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinimumPercentagePerDay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.MinimumPercentagePerDayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinimumPercentagePerDay' in table 'vueAccountEmployee' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.MinimumPercentagePerDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaximumPercentagePerDay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.MaximumPercentagePerDayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaximumPercentagePerDay' in table 'vueAccountEmployee' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.MaximumPercentagePerDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinimumPercentagePerWeek() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.MinimumPercentagePerWeekColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinimumPercentagePerWeek' in table 'vueAccountEmployee' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.MinimumPercentagePerWeekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaximumPercentagePerWeek() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.MaximumPercentagePerWeekColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaximumPercentagePerWeek' in table 'vueAccountEmployee' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.MaximumPercentagePerWeekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowCompletedProjectInProjectGrid() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ShowCompletedProjectInProjectGridColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowCompletedProjectInProjectGrid' in table 'vueAccountEmploy"& _ 
                            "ee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ShowCompletedProjectInProjectGridColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowEmployeeNameInInvoiceReport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ShowEmployeeNameInInvoiceReportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowEmployeeNameInInvoiceReport' in table 'vueAccountEmployee"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ShowEmployeeNameInInvoiceReportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CalculateTaskPercentageAutomatically() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.CalculateTaskPercentageAutomaticallyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalculateTaskPercentageAutomatically' in table 'vueAccountEmpl"& _ 
                            "oyee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.CalculateTaskPercentageAutomaticallyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LockAllPreviousTimesheets() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.LockAllPreviousTimesheetsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockAllPreviousTimesheets' in table 'vueAccountEmployee' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.LockAllPreviousTimesheetsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LockAllFutureTimesheets() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.LockAllFutureTimesheetsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockAllFutureTimesheets' in table 'vueAccountEmployee' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.LockAllFutureTimesheetsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LockPreviousTimesheetPeriods() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.LockPreviousTimesheetPeriodsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockPreviousTimesheetPeriods' in table 'vueAccountEmployee' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.LockPreviousTimesheetPeriodsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LockFutureTimsheetPeriods() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.LockFutureTimsheetPeriodsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockFutureTimsheetPeriods' in table 'vueAccountEmployee' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.LockFutureTimsheetPeriodsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LockPreviousNextMonthTimesheetOn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.LockPreviousNextMonthTimesheetOnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockPreviousNextMonthTimesheetOn' in table 'vueAccountEmploye"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.LockPreviousNextMonthTimesheetOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnableBalanceValidationForTimeOff() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.EnableBalanceValidationForTimeOffColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableBalanceValidationForTimeOff' in table 'vueAccountEmploye"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.EnableBalanceValidationForTimeOffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeCurrentYearInProjectCode() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.IncludeCurrentYearInProjectCodeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeCurrentYearInProjectCode' in table 'vueAccountEmployee"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.IncludeCurrentYearInProjectCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsLock() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.IsLockColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsLock' in table 'vueAccountEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.IsLockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowAdditionalProjectInformationType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ShowAdditionalProjectInformationTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowAdditionalProjectInformationType' in table 'vueAccountEmplo"& _ 
                            "yee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ShowAdditionalProjectInformationTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnableOfflineTimesheet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.EnableOfflineTimesheetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableOfflineTimesheet' in table 'vueAccountEmployee' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.EnableOfflineTimesheetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LockAllPeriodExceptPrevious() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.LockAllPeriodExceptPreviousColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockAllPeriodExceptPrevious' in table 'vueAccountEmployee' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.LockAllPeriodExceptPreviousColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LockAllPeriodExceptNext() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.LockAllPeriodExceptNextColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockAllPeriodExceptNext' in table 'vueAccountEmployee' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.LockAllPeriodExceptNextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LockAllPeriodExceptPrevious1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.LockAllPeriodExceptPrevious1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockAllPeriodExceptPrevious1' in table 'vueAccountEmployee' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.LockAllPeriodExceptPrevious1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LockAllPeriodExceptNext1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.LockAllPeriodExceptNext1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockAllPeriodExceptNext1' in table 'vueAccountEmployee' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.LockAllPeriodExceptNext1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDepartmentNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployee.DepartmentNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDepartmentNameNull()
            Me(Me.tablevueAccountEmployee.DepartmentNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountLocationNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployee.AccountLocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountLocationNull()
            Me(Me.tablevueAccountEmployee.AccountLocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountDepartmentIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployee.AccountDepartmentIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountDepartmentIdNull()
            Me(Me.tablevueAccountEmployee.AccountDepartmentIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountLocationIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployee.AccountLocationIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountLocationIdNull()
            Me(Me.tablevueAccountEmployee.AccountLocationIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBillingTypeNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployee.BillingTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBillingTypeNull()
            Me(Me.tablevueAccountEmployee.BillingTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployeeNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployee.EmployeeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployeeNameNull()
            Me(Me.tablevueAccountEmployee.EmployeeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShowClockStartEndNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployee.ShowClockStartEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShowClockStartEndNull()
            Me(Me.tablevueAccountEmployee.ShowClockStartEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMasterAccountRoleIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployee.MasterAccountRoleIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMasterAccountRoleIdNull()
            Me(Me.tablevueAccountEmployee.MasterAccountRoleIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDefaultCurrencyIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployee.DefaultCurrencyIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDefaultCurrencyIdNull()
            Me(Me.tablevueAccountEmployee.DefaultCurrencyIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCultureInfoNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployee.CultureInfoNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCultureInfoNameNull()
            Me(Me.tablevueAccountEmployee.CultureInfoNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTimeEntryFormatNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployee.TimeEntryFormatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTimeEntryFormatNull()
            Me(Me.tablevueAccountEmployee.TimeEntryFormatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAllowedAccessFromIPNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployee.AllowedAccessFromIPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAllowedAccessFromIPNull()
            Me(Me.tablevueAccountEmployee.AllowedAccessFromIPColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
