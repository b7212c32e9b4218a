Partial Public Class AccountEmployeeTimeEntry
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeEntryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.TimeEntryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeEntryDate' in table 'vueTimesheetSummaryPendingApr"& _ 
                            "ovalForEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.TimeEntryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillableTotalMinutes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.BillableTotalMinutesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillableTotalMinutes' in table 'vueTimesheetSummaryPend"& _ 
                            "ingApprovalForEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.BillableTotalMinutesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NonBillableTotalMinutes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.NonBillableTotalMinutesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NonBillableTotalMinutes' in table 'vueTimesheetSummaryPe"& _ 
                            "ndingApprovalForEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.NonBillableTotalMinutesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.EMailAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMailAddress' in table 'vueTimesheetSummaryPendingApprova"& _ 
                            "lForEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.EMailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.AccountProjectIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountProjectId' in table 'vueTimesheetSummaryPendingApp"& _ 
                            "rovalForEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.AccountProjectIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApproverEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.ApproverEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApproverEmployeeId' in table 'vueTimesheetSummaryPendingA"& _ 
                            "pprovalForEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.ApproverEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApproverEmployeeName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.ApproverEmployeeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApproverEmployeeName' in table 'vueTimesheetSummaryPendin"& _ 
                            "gApprovalForEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.ApproverEmployeeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApproverEMailAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.ApproverEMailAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApproverEMailAddress' in table 'vueTimesheetSummaryPending"& _ 
                            "ApprovalForEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.ApproverEMailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CultureInfoName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.CultureInfoNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CultureInfoName' in table 'vueTimesheetSummaryPendingAppro"& _ 
                            "valForEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.CultureInfoNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeTimeEntryApprovalProjectId() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.AccountEmployeeTimeEntryApprovalProjectIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountEmployeeTimeEntryApprovalProjectId' in table 'vueTim"& _ 
                            "esheetSummaryPendingApprovalForEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.AccountEmployeeTimeEntryApprovalProjectIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubmittedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.SubmittedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubmittedDate' in table 'vueTimesheetSummaryPendingApprov"& _ 
                            "alForEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.SubmittedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.AccountIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountId' in table 'vueTimesheetSummaryPendingApprovalFor"& _ 
                            "EmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsEmailSend() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.IsEmailSendColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEmailSend' in table 'vueTimesheetSummaryPendingApprovalFo"& _ 
                            "rEmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.IsEmailSendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Submitted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.SubmittedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Submitted' in table 'vueTimesheetSummaryPendingApprovalFor"& _ 
                            "EmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.SubmittedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Approved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.ApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Approved' in table 'vueTimesheetSummaryPendingApprovalForE"& _ 
                            "mailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.ApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rejected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.RejectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rejected' in table 'vueTimesheetSummaryPendingApprovalFor"& _ 
                            "EmailWithPreference' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.RejectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmployeeNameNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.EmployeeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmployeeNameNull()
            Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.EmployeeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalMinutesNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.TotalMinutesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalMinutesNull()
            Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.TotalMinutesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTimeEntryDateNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.TimeEntryDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTimeEntryDateNull()
            Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.TimeEntryDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBillableTotalMinutesNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.BillableTotalMinutesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBillableTotalMinutesNull()
            Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.BillableTotalMinutesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNonBillableTotalMinutesNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.NonBillableTotalMinutesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNonBillableTotalMinutesNull()
            Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.NonBillableTotalMinutesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEMailAddressNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.EMailAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEMailAddressNull()
            Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.EMailAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountProjectIdNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.AccountProjectIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountProjectIdNull()
            Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.AccountProjectIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsApproverEmployeeIdNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.ApproverEmployeeIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetApproverEmployeeIdNull()
            Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.ApproverEmployeeIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsApproverEmployeeNameNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.ApproverEmployeeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetApproverEmployeeNameNull()
            Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.ApproverEmployeeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsApproverEMailAddressNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.ApproverEMailAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetApproverEMailAddressNull()
            Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.ApproverEMailAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCultureInfoNameNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.CultureInfoNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCultureInfoNameNull()
            Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.CultureInfoNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountEmployeeTimeEntryApprovalProjectIdNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.AccountEmployeeTimeEntryApprovalProjectIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountEmployeeTimeEntryApprovalProjectIdNull()
            Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.AccountEmployeeTimeEntryApprovalProjectIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubmittedDateNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.SubmittedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubmittedDateNull()
            Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.SubmittedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountIdNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.AccountIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountIdNull()
            Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.AccountIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsEmailSendNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.IsEmailSendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsEmailSendNull()
            Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.IsEmailSendColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubmittedNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.SubmittedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubmittedNull()
            Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.SubmittedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsApprovedNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.ApprovedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetApprovedNull()
            Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.ApprovedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRejectedNull() As Boolean
            Return Me.IsNull(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.RejectedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRejectedNull()
            Me(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.RejectedColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
