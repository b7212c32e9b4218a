Option Strict Off
Option Explicit On

Partial Public Class TimeLiveDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountProjectTaskAttachmentRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProjectNameNull()
            Me(Me.tablevueAccountProjectTaskAttachment.ProjectNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTaskNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskAttachment.TaskNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTaskNameNull()
            Me(Me.tablevueAccountProjectTaskAttachment.TaskNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployeeNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskAttachment.EmployeeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployeeNameNull()
            Me(Me.tablevueAccountProjectTaskAttachment.EmployeeNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Public Class vueAccountEmployeeTimeEntryForTaskBillingReportRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountEmployeeTimeEntryForTaskBillingReport As vueAccountEmployeeTimeEntryForTaskBillingReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport = CType(Me.Table,vueAccountEmployeeTimeEntryForTaskBillingReportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillingRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.BillingRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingRate' in table 'vueAccountEmployeeTimeEntryForTaskBillingReport' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.BillingRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillingType() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.BillingTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingType' in table 'vueAccountEmployeeTimeEntryForTaskBillingRepo"& _ 
                            "rt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.BillingTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.EmployeeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeName' in table 'vueAccountEmployeeTimeEntryForTaskBillingRep"& _ 
                            "ort' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.EmployeeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartyName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.PartyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartyName' in table 'vueAccountEmployeeTimeEntryForTaskBillingReport'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.PartyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectName() As String
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.ProjectNameColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.ProjectNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaskName() As String
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.TaskNameColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.TaskNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalMinutes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.TotalMinutesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalMinutes' in table 'vueAccountEmployeeTimeEntryForTaskBillingRe"& _ 
                            "port' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.TotalMinutesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBillingRateNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.BillingRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBillingRateNull()
            Me(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.BillingRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBillingTypeNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.BillingTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBillingTypeNull()
            Me(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.BillingTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployeeNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.EmployeeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployeeNameNull()
            Me(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.EmployeeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPartyNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.PartyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPartyNameNull()
            Me(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.PartyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalMinutesNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.TotalMinutesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalMinutesNull()
            Me(Me.tablevueAccountEmployeeTimeEntryForTaskBillingReport.TotalMinutesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class vueAccountExpenseEntryForDetailExpenseReportRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountExpenseEntryForDetailExpenseReport As vueAccountExpenseEntryForDetailExpenseReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueAccountExpenseEntryForDetailExpenseReport = CType(Me.Table,vueAccountExpenseEntryForDetailExpenseReportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.EmployeeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeName' in table 'vueAccountExpenseEntryForDetailExpenseRepor"& _ 
                            "t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.EmployeeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseName() As String
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.AccountExpenseNameColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.AccountExpenseNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.ProjectNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectName' in table 'vueAccountExpenseEntryForDetailExpenseReport"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.ProjectNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseEntryId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.AccountExpenseEntryIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.AccountExpenseEntryIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseEntryDate() As Date
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.AccountExpenseEntryDateColumn),Date)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.AccountExpenseEntryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.AccountEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.AccountEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.AccountProjectIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.AccountProjectIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.AccountExpenseIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.AccountExpenseIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TeamLeadApproved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.TeamLeadApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TeamLeadApproved' in table 'vueAccountExpenseEntryForDetailExpense"& _ 
                            "Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.TeamLeadApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectManagerApproved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.ProjectManagerApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectManagerApproved' in table 'vueAccountExpenseEntryForDetailE"& _ 
                            "xpenseReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.ProjectManagerApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdministratorApproved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.AdministratorApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdministratorApproved' in table 'vueAccountExpenseEntryForDetailEx"& _ 
                            "penseReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.AdministratorApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Approved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.ApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Approved' in table 'vueAccountExpenseEntryForDetailExpenseReport' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.ApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedOn() As Date
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.CreatedOnColumn),Date)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.CreatedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedByEmployeeId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.CreatedByEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.CreatedByEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedOn() As Date
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.ModifiedOnColumn),Date)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.ModifiedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedByEmployeeId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.ModifiedByEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.ModifiedByEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartyName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.PartyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartyName' in table 'vueAccountExpenseEntryForDetailExpenseReport' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.PartyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountClientId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.AccountClientIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountClientId' in table 'vueAccountExpenseEntryForDetailExpenseRep"& _ 
                            "ort' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.AccountClientIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'vueAccountExpenseEntryForDetailExpenseReport"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExpenseType() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.ExpenseTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExpenseType' in table 'vueAccountExpenseEntryForDetailExpenseReport"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.ExpenseTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseTypeId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.AccountExpenseTypeIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.AccountExpenseTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountCurrencyId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.AccountCurrencyIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountCurrencyId' in table 'vueAccountExpenseEntryForDetailExpense"& _ 
                            "Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForDetailExpenseReport.AccountCurrencyIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
