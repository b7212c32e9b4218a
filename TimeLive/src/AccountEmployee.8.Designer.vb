Partial Public Class AccountEmployee
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountEmployeeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LockSubmittedRecords() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.LockSubmittedRecordsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockSubmittedRecords' in table 'vueAccountEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.LockSubmittedRecordsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LockApprovedRecords() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.LockApprovedRecordsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockApprovedRecords' in table 'vueAccountEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.LockApprovedRecordsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeNameWithCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.EmployeeNameWithCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeNameWithCode' in table 'vueAccountEmployee' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.EmployeeNameWithCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowWorkTypeInTimeSheet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ShowWorkTypeInTimeSheetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowWorkTypeInTimeSheet' in table 'vueAccountEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ShowWorkTypeInTimeSheetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumberOfBlankRowsInTimeEntry() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.NumberOfBlankRowsInTimeEntryColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumberOfBlankRowsInTimeEntry' in table 'vueAccountEmployee' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.NumberOfBlankRowsInTimeEntryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowCostCenterInTimeSheet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ShowCostCenterInTimeSheetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowCostCenterInTimeSheet' in table 'vueAccountEmployee' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ShowCostCenterInTimeSheetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WeekStartDay() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.WeekStartDayColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeekStartDay' in table 'vueAccountEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.WeekStartDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountBaseCurrencyId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.AccountBaseCurrencyIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountBaseCurrencyId' in table 'vueAccountEmployee' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.AccountBaseCurrencyIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserInterfaceLanguage() As String
            Get
                If Me.IsUserInterfaceLanguageNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tablevueAccountEmployee.UserInterfaceLanguageColumn),String)
                End If
            End Get
            Set
                Me(Me.tablevueAccountEmployee.UserInterfaceLanguageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultTimeEntryMode() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.DefaultTimeEntryModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultTimeEntryMode' in table 'vueAccountEmployee' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.DefaultTimeEntryModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PageSize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.PageSizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PageSize' in table 'vueAccountEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.PageSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeTimeZoneId() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.EmployeeTimeZoneIdColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeTimeZoneId' in table 'vueAccountEmployee' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.EmployeeTimeZoneIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StatusId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.StatusIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatusId' in table 'vueAccountEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.StatusIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TerminationDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.TerminationDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TerminationDate' in table 'vueAccountEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.TerminationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.JobTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobTitle' in table 'vueAccountEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.JobTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeePayTypeId() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.EmployeePayTypeIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeePayTypeId' in table 'vueAccountEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.EmployeePayTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HiredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.HiredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HiredDate' in table 'vueAccountEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.HiredDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountWorkingDayTypeId() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.AccountWorkingDayTypeIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountWorkingDayTypeId' in table 'vueAccountEmployee' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.AccountWorkingDayTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountWorkingDayType() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.AccountWorkingDayTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountWorkingDayType' in table 'vueAccountEmployee' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.AccountWorkingDayTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeWeekStartDay() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.EmployeeWeekStartDayColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeWeekStartDay' in table 'vueAccountEmployee' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.EmployeeWeekStartDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowClientInTimesheet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ShowClientInTimesheetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowClientInTimesheet' in table 'vueAccountEmployee' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ShowClientInTimesheetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinimumHoursPerDay() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.MinimumHoursPerDayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinimumHoursPerDay' in table 'vueAccountEmployee' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.MinimumHoursPerDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaximumHoursPerDay() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.MaximumHoursPerDayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaximumHoursPerDay' in table 'vueAccountEmployee' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.MaximumHoursPerDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinimumHoursPerWeek() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.MinimumHoursPerWeekColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinimumHoursPerWeek' in table 'vueAccountEmployee' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.MinimumHoursPerWeekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaximumHoursPerWeek() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.MaximumHoursPerWeekColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaximumHoursPerWeek' in table 'vueAccountEmployee' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.MaximumHoursPerWeekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoursPerDay() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.HoursPerDayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoursPerDay' in table 'vueAccountEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.HoursPerDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowDescriptionInWeekView() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ShowDescriptionInWeekViewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowDescriptionInWeekView' in table 'vueAccountEmployee' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ShowDescriptionInWeekViewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InvoiceNoPrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.InvoiceNoPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceNoPrefix' in table 'vueAccountEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.InvoiceNoPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowAdditionalTaskInformationType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ShowAdditionalTaskInformationTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowAdditionalTaskInformationType' in table 'vueAccountEmployee'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ShowAdditionalTaskInformationTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemTimesheetPeriodTypeId() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.SystemTimesheetPeriodTypeIdColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemTimesheetPeriodTypeId' in table 'vueAccountEmployee' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.SystemTimesheetPeriodTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemInitialDaysOfThePeriodId() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.SystemInitialDaysOfThePeriodIdColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemInitialDaysOfThePeriodId' in table 'vueAccountEmployee' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.SystemInitialDaysOfThePeriodIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InitialDayOfTheMonth() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.InitialDayOfTheMonthColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InitialDayOfTheMonth' in table 'vueAccountEmployee' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.InitialDayOfTheMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemTimesheetPeriodType() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.SystemTimesheetPeriodTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemTimesheetPeriodType' in table 'vueAccountEmployee' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.SystemTimesheetPeriodTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemInitialDaysOfThePeriod() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.SystemInitialDaysOfThePeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemInitialDaysOfThePeriod' in table 'vueAccountEmployee' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.SystemInitialDaysOfThePeriodColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
