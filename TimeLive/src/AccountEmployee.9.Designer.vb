Partial Public Class AccountEmployee
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountEmployeeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemInitialDayOfFirstPeriod() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.SystemInitialDayOfFirstPeriodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemInitialDayOfFirstPeriod' in table 'vueAccountEmployee"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.SystemInitialDayOfFirstPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemInitialDayOfLastPeriod() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.SystemInitialDayOfLastPeriodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemInitialDayOfLastPeriod' in table 'vueAccountEmployee"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.SystemInitialDayOfLastPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimesheetPrintFooter() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.TimesheetPrintFooterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimesheetPrintFooter' in table 'vueAccountEmployee' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.TimesheetPrintFooterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExpenseSheetPrintFooter() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ExpenseSheetPrintFooterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExpenseSheetPrintFooter' in table 'vueAccountEmployee' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ExpenseSheetPrintFooterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowCompletedProjectsInTimeSheet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ShowCompletedProjectsInTimeSheetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowCompletedProjectsInTimeSheet' in table 'vueAccountEmplo"& _ 
                            "yee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ShowCompletedProjectsInTimeSheetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowProjectForTimeOff() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ShowProjectForTimeOffColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowProjectForTimeOff' in table 'vueAccountEmployee' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ShowProjectForTimeOffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowTimeOffInTimesheet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ShowTimeOffInTimesheetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowTimeOffInTimesheet' in table 'vueAccountEmployee' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ShowTimeOffInTimesheetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsDeleted() As Boolean
            Get
                Return CType(Me(Me.tablevueAccountEmployee.IsDeletedColumn),Boolean)
            End Get
            Set
                Me(Me.tablevueAccountEmployee.IsDeletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeNameWithCodeWithDisabled() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.EmployeeNameWithCodeWithDisabledColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeNameWithCodeWithDisabled' in table 'vueAccountEmplo"& _ 
                            "yee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.EmployeeNameWithCodeWithDisabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PasswordChangedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.PasswordChangedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PasswordChangedDate' in table 'vueAccountEmployee' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.PasswordChangedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsForcePasswordChange() As Boolean
            Get
                Return CType(Me(Me.tablevueAccountEmployee.IsForcePasswordChangeColumn),Boolean)
            End Get
            Set
                Me(Me.tablevueAccountEmployee.IsForcePasswordChangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PasswordExpiryPeriod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.PasswordExpiryPeriodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PasswordExpiryPeriod' in table 'vueAccountEmployee' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.PasswordExpiryPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowAllInTimesheetReadOnly() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ShowAllInTimesheetReadOnlyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowAllInTimesheetReadOnly' in table 'vueAccountEmployee' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ShowAllInTimesheetReadOnlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowTaskInExpenseSheet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ShowTaskInExpenseSheetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowTaskInExpenseSheet' in table 'vueAccountEmployee' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ShowTaskInExpenseSheetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InvoiceBillingTypeId() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.InvoiceBillingTypeIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceBillingTypeId' in table 'vueAccountEmployee' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.InvoiceBillingTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowBillingRateInInvoiceReport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ShowBillingRateInInvoiceReportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowBillingRateInInvoiceReport' in table 'vueAccountEmployee"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ShowBillingRateInInvoiceReportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InvoiceBillingType() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.InvoiceBillingTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceBillingType' in table 'vueAccountEmployee' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.InvoiceBillingTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InvoiceFooter() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.InvoiceFooterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceFooter' in table 'vueAccountEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.InvoiceFooterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimesheetOverduePeriods() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.TimesheetOverduePeriodsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimesheetOverduePeriods' in table 'vueAccountEmployee' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.TimesheetOverduePeriodsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimesheetOverdueAfterDays() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.TimesheetOverdueAfterDaysColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimesheetOverdueAfterDays' in table 'vueAccountEmployee' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.TimesheetOverdueAfterDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedOn() As Date
            Get
                Return CType(Me(Me.tablevueAccountEmployee.CreatedOnColumn),Date)
            End Get
            Set
                Me(Me.tablevueAccountEmployee.CreatedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedByEmployeeId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountEmployee.CreatedByEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountEmployee.CreatedByEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedOn() As Date
            Get
                Return CType(Me(Me.tablevueAccountEmployee.ModifiedOnColumn),Date)
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ModifiedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedByEmployeeId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountEmployee.ModifiedByEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ModifiedByEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowProjectNameInInvoiceReport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ShowProjectNameInInvoiceReportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowProjectNameInInvoiceReport' in table 'vueAccountEmployee"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ShowProjectNameInInvoiceReportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectCodePrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ProjectCodePrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectCodePrefix' in table 'vueAccountEmployee' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ProjectCodePrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoGenerateProjectCode() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.AutoGenerateProjectCodeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoGenerateProjectCode' in table 'vueAccountEmployee' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.AutoGenerateProjectCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeEntryHoursFormatId() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.TimeEntryHoursFormatIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeEntryHoursFormatId' in table 'vueAccountEmployee' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.TimeEntryHoursFormatIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowPercentageInTimesheet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ShowPercentageInTimesheetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowPercentageInTimesheet' in table 'vueAccountEmployee' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ShowPercentageInTimesheetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnablePasswordComplexity() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.EnablePasswordComplexityColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnablePasswordComplexity' in table 'vueAccountEmployee' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.EnablePasswordComplexityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowClientDepartmentInProject() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ShowClientDepartmentInProjectColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowClientDepartmentInProject' in table 'vueAccountEmployee' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ShowClientDepartmentInProjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowEntryDateInInvoiceReport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ShowEntryDateInInvoiceReportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowEntryDateInInvoiceReport' in table 'vueAccountEmployee' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ShowEntryDateInInvoiceReportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimesheetSort() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.TimesheetSortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimesheetSort' in table 'vueAccountEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.TimesheetSortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowCostCenterInTimesheetBy() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ShowCostCenterInTimesheetByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowCostCenterInTimesheetBy' in table 'vueAccountEmployee' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ShowCostCenterInTimesheetByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowCopyTimesheetButton() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ShowCopyTimesheetButtonColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowCopyTimesheetButton' in table 'vueAccountEmployee' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ShowCopyTimesheetButtonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowCopyActivitiesButtonInTimesheet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployee.ShowCopyActivitiesButtonInTimesheetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowCopyActivitiesButtonInTimesheet' in table 'vueAccountEmp"& _ 
                            "loyee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployee.ShowCopyActivitiesButtonInTimesheetColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
