Option Strict Off
Option Explicit On

Partial Public Class TimeLiveDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountExpenseEntryRejectedEmailRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountExpenseEntryRejectedEmail As vueAccountExpenseEntryRejectedEmailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.ProjectNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectName' in table 'vueAccountExpenseEntryRejectedEmail' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.ProjectNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseEntryId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.AccountExpenseEntryIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.AccountExpenseEntryIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseEntryDate() As Date
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.AccountExpenseEntryDateColumn),Date)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.AccountExpenseEntryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.AccountEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.AccountEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.AccountProjectIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.AccountProjectIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.AccountExpenseIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.AccountExpenseIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Amount() As Double
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.AmountColumn),Double)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TeamLeadApproved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.TeamLeadApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TeamLeadApproved' in table 'vueAccountExpenseEntryRejectedEmai"& _ 
                            "l' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.TeamLeadApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectManagerApproved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.ProjectManagerApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectManagerApproved' in table 'vueAccountExpenseEntryRejecte"& _ 
                            "dEmail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.ProjectManagerApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdministratorApproved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.AdministratorApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdministratorApproved' in table 'vueAccountExpenseEntryRejected"& _ 
                            "Email' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.AdministratorApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Approved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.ApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Approved' in table 'vueAccountExpenseEntryRejectedEmail' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.ApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedOn() As Date
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.CreatedOnColumn),Date)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.CreatedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedByEmployeeId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.CreatedByEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.CreatedByEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedOn() As Date
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.ModifiedOnColumn),Date)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.ModifiedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedByEmployeeId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.ModifiedByEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.ModifiedByEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartyName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.PartyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartyName' in table 'vueAccountExpenseEntryRejectedEmail' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.PartyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountClientId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.AccountClientIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountClientId' in table 'vueAccountExpenseEntryRejectedEmail' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.AccountClientIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'vueAccountExpenseEntryRejectedEmail' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExpenseType() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.ExpenseTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExpenseType' in table 'vueAccountExpenseEntryRejectedEmail' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.ExpenseTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseTypeId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.AccountExpenseTypeIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.AccountExpenseTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LeaderEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.LeaderEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeaderEmployeeId' in table 'vueAccountExpenseEntryRejectedEmail'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.LeaderEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsBillable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.IsBillableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsBillable' in table 'vueAccountExpenseEntryRejectedEmail' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.IsBillableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rejected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.RejectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rejected' in table 'vueAccountExpenseEntryRejectedEmail' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.RejectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.EmployeeCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeCode' in table 'vueAccountExpenseEntryRejectedEmail' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.EmployeeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reimburse() As Boolean
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.ReimburseColumn),Boolean)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.ReimburseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountCurrencyId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.AccountCurrencyIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountCurrencyId' in table 'vueAccountExpenseEntryRejectedEmail"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.AccountCurrencyIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrencyCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.CurrencyCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyCode' in table 'vueAccountExpenseEntryRejectedEmail' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.CurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsQuantityField() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.IsQuantityFieldColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsQuantityField' in table 'vueAccountExpenseEntryRejectedEmail' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.IsQuantityFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QuantityFieldCaption() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.QuantityFieldCaptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QuantityFieldCaption' in table 'vueAccountExpenseEntryRejectedEm"& _ 
                            "ail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.QuantityFieldCaptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectManagerEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.ProjectManagerEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectManagerEmployeeId' in table 'vueAccountExpenseEntryReject"& _ 
                            "edEmail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.ProjectManagerEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeSheetApprovalTypeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.TimeSheetApprovalTypeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeSheetApprovalTypeId' in table 'vueAccountExpenseEntryReject"& _ 
                            "edEmail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.TimeSheetApprovalTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExpenseApprovalTypeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.ExpenseApprovalTypeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExpenseApprovalTypeId' in table 'vueAccountExpenseEntryRejectedE"& _ 
                            "mail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.ExpenseApprovalTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeSheetApprovalPathId() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.TimeSheetApprovalPathIdColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeSheetApprovalPathId' in table 'vueAccountExpenseEntryReject"& _ 
                            "edEmail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.TimeSheetApprovalPathIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExchangeRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryRejectedEmail.ExchangeRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExchangeRate' in table 'vueAccountExpenseEntryRejectedEmail' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryRejectedEmail.ExchangeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCommentsNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntryRejectedEmail.CommentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCommentsNull()
            Me(Me.tablevueAccountExpenseEntryRejectedEmail.CommentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployeeNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntryRejectedEmail.EmployeeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployeeNameNull()
            Me(Me.tablevueAccountExpenseEntryRejectedEmail.EmployeeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProjectNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntryRejectedEmail.ProjectNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProjectNameNull()
            Me(Me.tablevueAccountExpenseEntryRejectedEmail.ProjectNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeamLeadApprovedNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntryRejectedEmail.TeamLeadApprovedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeamLeadApprovedNull()
            Me(Me.tablevueAccountExpenseEntryRejectedEmail.TeamLeadApprovedColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
