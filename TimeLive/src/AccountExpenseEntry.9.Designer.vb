Partial Public Class AccountExpenseEntry
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountReimbursementCurrencyRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountReimbursementCurrency As vueAccountReimbursementCurrencyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountReimbursementCurrencyId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReimbursementCurrency.AccountReimbursementCurrencyIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountReimbursementCurrencyId' in table 'vueAccountReimbursemen"& _ 
                            "tCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReimbursementCurrency.AccountReimbursementCurrencyIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReimbursmentCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountReimbursementCurrency.ReimbursmentCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReimbursmentCurrencyNull()
            Me(Me.tablevueAccountReimbursementCurrency.ReimbursmentCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountReimbursementCurrency.CurrencyCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCurrencyCodeNull()
            Me(Me.tablevueAccountReimbursementCurrency.CurrencyCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountReimbursementCurrencyIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountReimbursementCurrency.AccountReimbursementCurrencyIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountReimbursementCurrencyIdNull()
            Me(Me.tablevueAccountReimbursementCurrency.AccountReimbursementCurrencyIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vueAccountEmployeeExpenseSheetApprovalDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountEmployeeExpenseSheetApprovalDetail As vueAccountEmployeeExpenseSheetApprovalDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueAccountEmployeeExpenseSheetApprovalDetail = CType(Me.Table,vueAccountEmployeeExpenseSheetApprovalDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeExpenseSheetId() As Global.System.Guid
            Get
                Return CType(Me(Me.tablevueAccountEmployeeExpenseSheetApprovalDetail.AccountEmployeeExpenseSheetIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeExpenseSheetApprovalDetail.AccountEmployeeExpenseSheetIdColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vueAccountExpenseEntryForQBRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountExpenseEntryForQB As vueAccountExpenseEntryForQBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueAccountExpenseEntryForQB = CType(Me.Table,vueAccountExpenseEntryForQBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseEntryDate() As Date
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryForQB.AccountExpenseEntryDateColumn),Date)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForQB.AccountExpenseEntryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryForQB.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForQB.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryForQB.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'vueAccountExpenseEntryForQB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForQB.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Amount() As Double
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryForQB.AmountColumn),Double)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForQB.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsBillable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryForQB.IsBillableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsBillable' in table 'vueAccountExpenseEntryForQB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForQB.IsBillableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseName() As String
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryForQB.AccountExpenseNameColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForQB.AccountExpenseNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomerJob() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryForQB.CustomerJobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerJob' in table 'vueAccountExpenseEntryForQB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForQB.CustomerJobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryForQB.EmployeeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeName' in table 'vueAccountExpenseEntryForQB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForQB.EmployeeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExpenseType() As String
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryForQB.ExpenseTypeColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryForQB.ExpenseTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntryForQB.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescriptionNull()
            Me(Me.tablevueAccountExpenseEntryForQB.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsBillableNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntryForQB.IsBillableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsBillableNull()
            Me(Me.tablevueAccountExpenseEntryForQB.IsBillableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCustomerJobNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntryForQB.CustomerJobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCustomerJobNull()
            Me(Me.tablevueAccountExpenseEntryForQB.CustomerJobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployeeNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntryForQB.EmployeeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployeeNameNull()
            Me(Me.tablevueAccountExpenseEntryForQB.EmployeeNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vueAccountExpenseEntryApprovalPendingSummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountExpenseEntryApprovalPendingSummary As vueAccountExpenseEntryApprovalPendingSummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueAccountExpenseEntryApprovalPendingSummary = CType(Me.Table,vueAccountExpenseEntryApprovalPendingSummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeName() As String
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingSummary.EmployeeNameColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingSummary.EmployeeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Amount() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingSummary.AmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'vueAccountExpenseEntryApprovalPendingSummary' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingSummary.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExpenseEntryAccountEmployeeId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingSummary.ExpenseEntryAccountEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingSummary.ExpenseEntryAccountEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeExpenseSheetId() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingSummary.AccountEmployeeExpenseSheetIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountEmployeeExpenseSheetId' in table 'vueAccountExpenseEntryA"& _ 
                            "pprovalPendingSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingSummary.AccountEmployeeExpenseSheetIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingSummary.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingSummary.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExpenseSheetDate() As Date
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingSummary.ExpenseSheetDateColumn),Date)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingSummary.ExpenseSheetDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaseCurrencyCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingSummary.BaseCurrencyCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseCurrencyCode' in table 'vueAccountExpenseEntryApprovalPending"& _ 
                            "Summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingSummary.BaseCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovalPathSequence() As Byte
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingSummary.ApprovalPathSequenceColumn),Byte)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingSummary.ApprovalPathSequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingSummary.AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAmountNull()
            Me(Me.tablevueAccountExpenseEntryApprovalPendingSummary.AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountEmployeeExpenseSheetIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingSummary.AccountEmployeeExpenseSheetIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountEmployeeExpenseSheetIdNull()
            Me(Me.tablevueAccountExpenseEntryApprovalPendingSummary.AccountEmployeeExpenseSheetIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBaseCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingSummary.BaseCurrencyCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBaseCurrencyCodeNull()
            Me(Me.tablevueAccountExpenseEntryApprovalPendingSummary.BaseCurrencyCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupedRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped As vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped = CType(Me.Table,vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeExpenseSheetId() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped.AccountEmployeeExpenseSheetIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountEmployeeExpenseSheetId' in table 'vueAccountExpenseEntryAp"& _ 
                            "provalPendingEmailWithPreferenceGrouped' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped.AccountEmployeeExpenseSheetIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApproverEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped.ApproverEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApproverEmployeeId' in table 'vueAccountExpenseEntryApprovalPendin"& _ 
                            "gEmailWithPreferenceGrouped' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped.ApproverEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountEmployeeExpenseSheetIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped.AccountEmployeeExpenseSheetIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountEmployeeExpenseSheetIdNull()
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped.AccountEmployeeExpenseSheetIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsApproverEmployeeIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped.ApproverEmployeeIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetApproverEmployeeIdNull()
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped.ApproverEmployeeIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference As vueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference = CType(Me.Table,vueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.AccountProjectIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.AccountProjectIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeName() As String
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.EmployeeNameColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.EmployeeNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
