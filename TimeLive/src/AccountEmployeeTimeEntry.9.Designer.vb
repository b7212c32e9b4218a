Option Strict Off
Option Explicit On

Partial Public Class AccountEmployeeTimeEntry
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AccountEmployeeTimeEntryApprovalProjectRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccountEmployeeTimeEntryApprovalProject As AccountEmployeeTimeEntryApprovalProjectDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsEmailSend() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountEmployeeTimeEntryApprovalProject.IsEmailSendColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEmailSend' in table 'AccountEmployeeTimeEntryApprovalPro"& _ 
                            "ject' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeEntryApprovalProject.IsEmailSendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeTimeEntryPeriodRow() As AccountEmployeeTimeEntryPeriodRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountEmployeeTimeEntryApprovalProject_AccountEmployeeTimeEntryPeriod")),AccountEmployeeTimeEntryPeriodRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountEmployeeTimeEntryApprovalProject_AccountEmployeeTimeEntryPeriod"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeTimeEntryPeriodListRow() As AccountEmployeeTimeEntryPeriodListRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountEmployeeTimeEntryApprovalProject_AccountEmployeeTimeEntryPeriod1")),AccountEmployeeTimeEntryPeriodListRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountEmployeeTimeEntryApprovalProject_AccountEmployeeTimeEntryPeriod1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsApprovedByEmployeeIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountEmployeeTimeEntryApprovalProject.ApprovedByEmployeeIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetApprovedByEmployeeIdNull()
            Me(Me.tableAccountEmployeeTimeEntryApprovalProject.ApprovedByEmployeeIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsEmailSendNull() As Boolean
            Return Me.IsNull(Me.tableAccountEmployeeTimeEntryApprovalProject.IsEmailSendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsEmailSendNull()
            Me(Me.tableAccountEmployeeTimeEntryApprovalProject.IsEmailSendColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetAccountEmployeeTimeEntryRows() As AccountEmployeeTimeEntryRow()
            If (Me.Table.ChildRelations("FK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryApprovalProject")  _
                        Is Nothing) Then
                Return New AccountEmployeeTimeEntryRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryApprovalProject")),AccountEmployeeTimeEntryRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vueAccountEmployeeTimeEntryPeriodRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountEmployeeTimeEntryPeriod As vueAccountEmployeeTimeEntryPeriodDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueAccountEmployeeTimeEntryPeriod = CType(Me.Table,vueAccountEmployeeTimeEntryPeriodDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeTimeEntryPeriodId() As Global.System.Guid
            Get
                Dim v As Object = Me(Me.tablevueAccountEmployeeTimeEntryPeriod.AccountEmployeeTimeEntryPeriodIdColumn)
                If (v Is Nothing) Then
                    Return CType(Nothing,Global.System.Guid)
                Else
                    Return CType(v,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriod.AccountEmployeeTimeEntryPeriodIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriod.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriod.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriod.AccountEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriod.AccountEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeEntryStartDate() As Date
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriod.TimeEntryStartDateColumn),Date)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriod.TimeEntryStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeEntryEndDate() As Date
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriod.TimeEntryEndDateColumn),Date)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriod.TimeEntryEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeEntryViewType() As String
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriod.TimeEntryViewTypeColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriod.TimeEntryViewTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Submitted() As Boolean
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriod.SubmittedColumn),Boolean)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriod.SubmittedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Approved() As Boolean
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriod.ApprovedColumn),Boolean)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriod.ApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rejected() As Boolean
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriod.RejectedColumn),Boolean)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriod.RejectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InApproval() As Boolean
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriod.InApprovalColumn),Boolean)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriod.InApprovalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubmittedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriod.SubmittedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubmittedDate' in table 'vueAccountEmployeeTimeEntryPeriod"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriod.SubmittedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeEntryEmployeeName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriod.TimeEntryEmployeeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeEntryEmployeeName' in table 'vueAccountEmployeeTimeEntry"& _ 
                            "Period' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriod.TimeEntryEmployeeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubmittedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriod.SubmittedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubmittedBy' in table 'vueAccountEmployeeTimeEntryPeriod' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriod.SubmittedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubmittedDateNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntryPeriod.SubmittedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubmittedDateNull()
            Me(Me.tablevueAccountEmployeeTimeEntryPeriod.SubmittedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTimeEntryEmployeeNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntryPeriod.TimeEntryEmployeeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTimeEntryEmployeeNameNull()
            Me(Me.tablevueAccountEmployeeTimeEntryPeriod.TimeEntryEmployeeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubmittedByNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeEntryPeriod.SubmittedByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubmittedByNull()
            Me(Me.tablevueAccountEmployeeTimeEntryPeriod.SubmittedByColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vueAccountEmployeeTimeEntryPeriodApprovalDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountEmployeeTimeEntryPeriodApprovalDetail As vueAccountEmployeeTimeEntryPeriodApprovalDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail = CType(Me.Table,vueAccountEmployeeTimeEntryPeriodApprovalDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.ApprovedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovedOn' in table 'vueAccountEmployeeTimeEntryPeriodAppro"& _ 
                            "valDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.ApprovedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'vueAccountEmployeeTimeEntryPeriodApprova"& _ 
                            "lDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsReject() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.IsRejectColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsReject' in table 'vueAccountEmployeeTimeEntryPeriodApprova"& _ 
                            "lDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.IsRejectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsApproved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.IsApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsApproved' in table 'vueAccountEmployeeTimeEntryPeriodAppr"& _ 
                            "ovalDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.IsApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApproverName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.ApproverNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApproverName' in table 'vueAccountEmployeeTimeEntryPeriodAp"& _ 
                            "provalDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.ApproverNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Submitted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.SubmittedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Submitted' in table 'vueAccountEmployeeTimeEntryPeriodAppro"& _ 
                            "valDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.SubmittedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Approved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.ApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Approved' in table 'vueAccountEmployeeTimeEntryPeriodApprova"& _ 
                            "lDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.ApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rejected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.RejectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rejected' in table 'vueAccountEmployeeTimeEntryPeriodApprova"& _ 
                            "lDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.RejectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InApproval() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.InApprovalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InApproval' in table 'vueAccountEmployeeTimeEntryPeriodAppro"& _ 
                            "valDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.InApprovalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeTimeEntryPeriodId() As Global.System.Guid
            Get
                Dim v As Object = Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.AccountEmployeeTimeEntryPeriodIdColumn)
                If (v Is Nothing) Then
                    Return CType(Nothing,Global.System.Guid)
                Else
                    Return CType(v,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.AccountEmployeeTimeEntryPeriodIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubmittedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.SubmittedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubmittedDate' in table 'vueAccountEmployeeTimeEntryPeriodAp"& _ 
                            "provalDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.SubmittedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemApproverType() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.SystemApproverTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemApproverType' in table 'vueAccountEmployeeTimeEntryPer"& _ 
                            "iodApprovalDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.SystemApproverTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeSheetApprovalId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.TimeSheetApprovalIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeSheetApprovalId' in table 'vueAccountEmployeeTimeEntryPe"& _ 
                            "riodApprovalDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.TimeSheetApprovalIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
