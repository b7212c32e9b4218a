Option Strict Off
Option Explicit On

Partial Public Class AccountExpenseEntry
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Amount() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.AmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'vueAccountExpenseEntryApprovalPendingEmailIns"& _ 
                            "tantWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExpenseEntryAccountEmployeeId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.ExpenseEntryAccountEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.ExpenseEntryAccountEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeExpenseSheetId() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.AccountEmployeeExpenseSheetIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountEmployeeExpenseSheetId' in table 'vueAccountExpenseEntr"& _ 
                            "yApprovalPendingEmailInstantWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.AccountEmployeeExpenseSheetIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExpenseSheetDate() As Date
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.ExpenseSheetDateColumn),Date)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.ExpenseSheetDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LeaderEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.LeaderEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeaderEmployeeId' in table 'vueAccountExpenseEntryApprovalPendi"& _ 
                            "ngEmailInstantWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.LeaderEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectManagerEmployeeId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.ProjectManagerEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.ProjectManagerEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExternalUserId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.AccountExternalUserIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountExternalUserId' in table 'vueAccountExpenseEntryApprovalP"& _ 
                            "endingEmailInstantWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.AccountExternalUserIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovalPathSequence() As Byte
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.ApprovalPathSequenceColumn),Byte)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.ApprovalPathSequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.AccountEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountEmployeeId' in table 'vueAccountExpenseEntryApprovalPendi"& _ 
                            "ngEmailInstantWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.AccountEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsRejected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.IsRejectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsRejected' in table 'vueAccountExpenseEntryApprovalPendingEmail"& _ 
                            "InstantWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.IsRejectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsApproved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.IsApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsApproved' in table 'vueAccountExpenseEntryApprovalPendingEmail"& _ 
                            "InstantWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.IsApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExpenseApprovalId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.ExpenseApprovalIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExpenseApprovalId' in table 'vueAccountExpenseEntryApprovalPendi"& _ 
                            "ngEmailInstantWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.ExpenseApprovalIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Approved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.ApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Approved' in table 'vueAccountExpenseEntryApprovalPendingEmailIn"& _ 
                            "stantWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.ApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rejected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.RejectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rejected' in table 'vueAccountExpenseEntryApprovalPendingEmailIns"& _ 
                            "tantWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.RejectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Submitted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.SubmittedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Submitted' in table 'vueAccountExpenseEntryApprovalPendingEmailIn"& _ 
                            "stantWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.SubmittedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApproverEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.ApproverEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApproverEmployeeId' in table 'vueAccountExpenseEntryApprovalPend"& _ 
                            "ingEmailInstantWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.ApproverEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeManagerId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.EmployeeManagerIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeManagerId' in table 'vueAccountExpenseEntryApprovalPendi"& _ 
                            "ngEmailInstantWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.EmployeeManagerIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailAddress() As String
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.EMailAddressColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.EMailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemApproverTypeId() As Short
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.SystemApproverTypeIdColumn),Short)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.SystemApproverTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountApprovalPathId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.AccountApprovalPathIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.AccountApprovalPathIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaseCurrencyCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.BaseCurrencyCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseCurrencyCode' in table 'vueAccountExpenseEntryApprovalPendin"& _ 
                            "gEmailInstantWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.BaseCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubmittedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.SubmittedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubmittedDate' in table 'vueAccountExpenseEntryApprovalPendingEm"& _ 
                            "ailInstantWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.SubmittedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsEmailSend() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.IsEmailSendColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEmailSend' in table 'vueAccountExpenseEntryApprovalPendingEmai"& _ 
                            "lInstantWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.IsEmailSendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScheduledEmailSendTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.ScheduledEmailSendTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScheduledEmailSendTime' in table 'vueAccountExpenseEntryApproval"& _ 
                            "PendingEmailInstantWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.ScheduledEmailSendTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApproverEmailAddress() As String
            Get
                Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.ApproverEmailAddressColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.ApproverEmailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastScheduledEmailSentTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.LastScheduledEmailSentTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastScheduledEmailSentTime' in table 'vueAccountExpenseEntryApp"& _ 
                            "rovalPendingEmailInstantWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.LastScheduledEmailSentTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CultureInfoName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.CultureInfoNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CultureInfoName' in table 'vueAccountExpenseEntryApprovalPendingE"& _ 
                            "mailInstantWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.CultureInfoNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAmountNull()
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountEmployeeExpenseSheetIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.AccountEmployeeExpenseSheetIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountEmployeeExpenseSheetIdNull()
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.AccountEmployeeExpenseSheetIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLeaderEmployeeIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.LeaderEmployeeIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLeaderEmployeeIdNull()
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.LeaderEmployeeIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountExternalUserIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.AccountExternalUserIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountExternalUserIdNull()
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.AccountExternalUserIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountEmployeeIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.AccountEmployeeIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountEmployeeIdNull()
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.AccountEmployeeIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsRejectedNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.IsRejectedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsRejectedNull()
            Me(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.IsRejectedColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
