Partial Public Class AccountWorkingDayType
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountWorkingDayTypeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SQLServerWeekDayNo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountWorkingDayType.SQLServerWeekDayNoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SQLServerWeekDayNo' in table 'vueAccountWorkingDayType' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.SQLServerWeekDayNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinimumHoursPerDay() As Double
            Get
                Return CType(Me(Me.tablevueAccountWorkingDayType.MinimumHoursPerDayColumn),Double)
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.MinimumHoursPerDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaximumHoursPerDay() As Double
            Get
                Return CType(Me(Me.tablevueAccountWorkingDayType.MaximumHoursPerDayColumn),Double)
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.MaximumHoursPerDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinimumHoursPerWeek() As Double
            Get
                Return CType(Me(Me.tablevueAccountWorkingDayType.MinimumHoursPerWeekColumn),Double)
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.MinimumHoursPerWeekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaximumHoursPerWeek() As Double
            Get
                Return CType(Me(Me.tablevueAccountWorkingDayType.MaximumHoursPerWeekColumn),Double)
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.MaximumHoursPerWeekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoursPerDay() As Double
            Get
                Return CType(Me(Me.tablevueAccountWorkingDayType.HoursPerDayColumn),Double)
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.HoursPerDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemTimesheetPeriodTypeId() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountWorkingDayType.SystemTimesheetPeriodTypeIdColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemTimesheetPeriodTypeId' in table 'vueAccountWorkingDayTy"& _ 
                            "pe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.SystemTimesheetPeriodTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemInitialDaysOfThePeriodId() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountWorkingDayType.SystemInitialDaysOfThePeriodIdColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemInitialDaysOfThePeriodId' in table 'vueAccountWorkingDa"& _ 
                            "yType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.SystemInitialDaysOfThePeriodIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InitialDayOfTheMonth() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountWorkingDayType.InitialDayOfTheMonthColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InitialDayOfTheMonth' in table 'vueAccountWorkingDayType' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.InitialDayOfTheMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemTimesheetPeriodType() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountWorkingDayType.SystemTimesheetPeriodTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemTimesheetPeriodType' in table 'vueAccountWorkingDayTyp"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.SystemTimesheetPeriodTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemInitialDaysOfThePeriod() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountWorkingDayType.SystemInitialDaysOfThePeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemInitialDaysOfThePeriod' in table 'vueAccountWorkingDayTy"& _ 
                            "pe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.SystemInitialDaysOfThePeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemInitialDayOfFirstPeriod() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountWorkingDayType.SystemInitialDayOfFirstPeriodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemInitialDayOfFirstPeriod' in table 'vueAccountWorkingDay"& _ 
                            "Type' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.SystemInitialDayOfFirstPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemInitialDayOfLastPeriod() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountWorkingDayType.SystemInitialDayOfLastPeriodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemInitialDayOfLastPeriod' in table 'vueAccountWorkingDayT"& _ 
                            "ype' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.SystemInitialDayOfLastPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTimesheetPeriodTypeId() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountWorkingDayType.AccountTimesheetPeriodTypeIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountTimesheetPeriodTypeId' in table 'vueAccountWorkingDayT"& _ 
                            "ype' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.AccountTimesheetPeriodTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimesheetOverdueAfterDays() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountWorkingDayType.TimesheetOverdueAfterDaysColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimesheetOverdueAfterDays' in table 'vueAccountWorkingDayType"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.TimesheetOverdueAfterDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinimumPercentagePerDay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountWorkingDayType.MinimumPercentagePerDayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinimumPercentagePerDay' in table 'vueAccountWorkingDayType' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.MinimumPercentagePerDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaximumPercentagePerDay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountWorkingDayType.MaximumPercentagePerDayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaximumPercentagePerDay' in table 'vueAccountWorkingDayType' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.MaximumPercentagePerDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinimumPercentagePerWeek() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountWorkingDayType.MinimumPercentagePerWeekColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinimumPercentagePerWeek' in table 'vueAccountWorkingDayType' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.MinimumPercentagePerWeekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaximumPercentagePerWeek() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountWorkingDayType.MaximumPercentagePerWeekColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaximumPercentagePerWeek' in table 'vueAccountWorkingDayType' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.MaximumPercentagePerWeekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LockAllPreviousTimesheets() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountWorkingDayType.LockAllPreviousTimesheetsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockAllPreviousTimesheets' in table 'vueAccountWorkingDayType"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.LockAllPreviousTimesheetsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LockAllFutureTimesheets() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountWorkingDayType.LockAllFutureTimesheetsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockAllFutureTimesheets' in table 'vueAccountWorkingDayType' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.LockAllFutureTimesheetsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LockPreviousTimesheetPeriods() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountWorkingDayType.LockPreviousTimesheetPeriodsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockPreviousTimesheetPeriods' in table 'vueAccountWorkingDayT"& _ 
                            "ype' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.LockPreviousTimesheetPeriodsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LockFutureTimsheetPeriods() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountWorkingDayType.LockFutureTimsheetPeriodsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockFutureTimsheetPeriods' in table 'vueAccountWorkingDayType"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.LockFutureTimsheetPeriodsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LockPreviousNextMonthTimesheetOn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountWorkingDayType.LockPreviousNextMonthTimesheetOnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockPreviousNextMonthTimesheetOn' in table 'vueAccountWorkingD"& _ 
                            "ayType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.LockPreviousNextMonthTimesheetOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnableBalanceValidationForTimeOff() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountWorkingDayType.EnableBalanceValidationForTimeOffColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableBalanceValidationForTimeOff' in table 'vueAccountWorkin"& _ 
                            "gDayType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.EnableBalanceValidationForTimeOffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LockAllPeriodExceptPrevious() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountWorkingDayType.LockAllPeriodExceptPreviousColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockAllPeriodExceptPrevious' in table 'vueAccountWorkingDayTyp"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.LockAllPeriodExceptPreviousColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LockAllPeriodExceptNext() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountWorkingDayType.LockAllPeriodExceptNextColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockAllPeriodExceptNext' in table 'vueAccountWorkingDayType' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountWorkingDayType.LockAllPeriodExceptNextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsDisabledNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountWorkingDayType.IsDisabledColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsDisabledNull()
            Me(Me.tablevueAccountWorkingDayType.IsDisabledColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWorkingDayNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountWorkingDayType.WorkingDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWorkingDayNull()
            Me(Me.tablevueAccountWorkingDayType.WorkingDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMasterWorkingDayTypeIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountWorkingDayType.MasterWorkingDayTypeIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMasterWorkingDayTypeIdNull()
            Me(Me.tablevueAccountWorkingDayType.MasterWorkingDayTypeIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSQLServerWeekDayNoNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountWorkingDayType.SQLServerWeekDayNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSQLServerWeekDayNoNull()
            Me(Me.tablevueAccountWorkingDayType.SQLServerWeekDayNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSystemTimesheetPeriodTypeIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountWorkingDayType.SystemTimesheetPeriodTypeIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSystemTimesheetPeriodTypeIdNull()
            Me(Me.tablevueAccountWorkingDayType.SystemTimesheetPeriodTypeIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSystemInitialDaysOfThePeriodIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountWorkingDayType.SystemInitialDaysOfThePeriodIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSystemInitialDaysOfThePeriodIdNull()
            Me(Me.tablevueAccountWorkingDayType.SystemInitialDaysOfThePeriodIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInitialDayOfTheMonthNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountWorkingDayType.InitialDayOfTheMonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInitialDayOfTheMonthNull()
            Me(Me.tablevueAccountWorkingDayType.InitialDayOfTheMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSystemTimesheetPeriodTypeNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountWorkingDayType.SystemTimesheetPeriodTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSystemTimesheetPeriodTypeNull()
            Me(Me.tablevueAccountWorkingDayType.SystemTimesheetPeriodTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSystemInitialDaysOfThePeriodNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountWorkingDayType.SystemInitialDaysOfThePeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSystemInitialDaysOfThePeriodNull()
            Me(Me.tablevueAccountWorkingDayType.SystemInitialDaysOfThePeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
