Option Strict Off
Option Explicit On

Imports System


Partial Public Class AccountEmployeeTimeOffRequest
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AccountEmployeeTimeOffRequestApprovalRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccountEmployeeTimeOffRequestApproval As AccountEmployeeTimeOffRequestApprovalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountEmployeeTimeOffRequestApproval.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'AccountEmployeeTimeOffRequestApproval' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeOffRequestApproval.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedByEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountEmployeeTimeOffRequestApproval.CreatedByEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedByEmployeeId' in table 'AccountEmployeeTimeOffRequestA"& _ 
                            "pproval' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeOffRequestApproval.CreatedByEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAccountEmployeeTimeOffRequestApproval.CreatedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedOn' in table 'AccountEmployeeTimeOffRequestApproval' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeOffRequestApproval.CreatedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedByEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountEmployeeTimeOffRequestApproval.ModifiedByEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedByEmployeeId' in table 'AccountEmployeeTimeOffRequestA"& _ 
                            "pproval' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeOffRequestApproval.ModifiedByEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAccountEmployeeTimeOffRequestApproval.ModifiedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedOn' in table 'AccountEmployeeTimeOffRequestApproval' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountEmployeeTimeOffRequestApproval.ModifiedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeTimeOffRequestRow() As AccountEmployeeTimeOffRequestRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountEmployeeTimeOffRequestApproval_AccountEmployeeTimeOffRequest")),AccountEmployeeTimeOffRequestRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountEmployeeTimeOffRequestApproval_AccountEmployeeTimeOffRequest"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCommentsNull() As Boolean
            Return Me.IsNull(Me.tableAccountEmployeeTimeOffRequestApproval.CommentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCommentsNull()
            Me(Me.tableAccountEmployeeTimeOffRequestApproval.CommentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCreatedByEmployeeIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountEmployeeTimeOffRequestApproval.CreatedByEmployeeIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCreatedByEmployeeIdNull()
            Me(Me.tableAccountEmployeeTimeOffRequestApproval.CreatedByEmployeeIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCreatedOnNull() As Boolean
            Return Me.IsNull(Me.tableAccountEmployeeTimeOffRequestApproval.CreatedOnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCreatedOnNull()
            Me(Me.tableAccountEmployeeTimeOffRequestApproval.CreatedOnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsModifiedByEmployeeIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountEmployeeTimeOffRequestApproval.ModifiedByEmployeeIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetModifiedByEmployeeIdNull()
            Me(Me.tableAccountEmployeeTimeOffRequestApproval.ModifiedByEmployeeIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsModifiedOnNull() As Boolean
            Return Me.IsNull(Me.tableAccountEmployeeTimeOffRequestApproval.ModifiedOnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetModifiedOnNull()
            Me(Me.tableAccountEmployeeTimeOffRequestApproval.ModifiedOnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vueAccountEmployeeTimeOffRequestApprovedEmailRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountEmployeeTimeOffRequestApprovedEmail As vueAccountEmployeeTimeOffRequestApprovedEmailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail = CType(Me.Table,vueAccountEmployeeTimeOffRequestApprovedEmailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeTimeOffRequestId() As System.Guid
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.AccountEmployeeTimeOffRequestIdColumn),System.Guid)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.AccountEmployeeTimeOffRequestIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTimeOffTypeId() As System.Guid
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.AccountTimeOffTypeIdColumn),System.Guid)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.AccountTimeOffTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.AccountEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.AccountEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RequestSubmitDate() As Date
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.RequestSubmitDateColumn),Date)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.RequestSubmitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoursOff() As Double
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.HoursOffColumn),Double)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.HoursOffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.StartDateColumn),Date)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EndDate() As Date
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.EndDateColumn),Date)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InApproval() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.InApprovalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InApproval' in table 'vueAccountEmployeeTimeOffRequestApprovedE"& _ 
                            "mail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.InApprovalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Approved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.ApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Approved' in table 'vueAccountEmployeeTimeOffRequestApprovedEma"& _ 
                            "il' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.ApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rejected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.RejectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rejected' in table 'vueAccountEmployeeTimeOffRequestApprovedEm"& _ 
                            "ail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.RejectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'vueAccountEmployeeTimeOffRequestApproved"& _ 
                            "Email' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.ApprovedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovedOn' in table 'vueAccountEmployeeTimeOffRequestApproved"& _ 
                            "Email' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.ApprovedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovedBy() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.ApprovedByColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovedBy' in table 'vueAccountEmployeeTimeOffRequestApproved"& _ 
                            "Email' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.ApprovedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DayOff() As Double
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.DayOffColumn),Double)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.DayOffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedByEmployee() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.CreatedByEmployeeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedByEmployee' in table 'vueAccountEmployeeTimeOffRequestA"& _ 
                            "pprovedEmail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.CreatedByEmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.CreatedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedOn' in table 'vueAccountEmployeeTimeOffRequestApproved"& _ 
                            "Email' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.CreatedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedByEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.ModifiedByEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedByEmployeeId' in table 'vueAccountEmployeeTimeOffReque"& _ 
                            "stApprovedEmail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.ModifiedByEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.ModifiedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedOn' in table 'vueAccountEmployeeTimeOffRequestApprovedE"& _ 
                            "mail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.ModifiedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTimeOffType() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.AccountTimeOffTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountTimeOffType' in table 'vueAccountEmployeeTimeOffRequest"& _ 
                            "ApprovedEmail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.AccountTimeOffTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsTimeOffRequestRequired() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.IsTimeOffRequestRequiredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsTimeOffRequestRequired' in table 'vueAccountEmployeeTimeOffRe"& _ 
                            "questApprovedEmail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.IsTimeOffRequestRequiredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailAddress() As String
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.EMailAddressColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.EMailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'vueAccountEmployeeTimeOffRequestApprovedEm"& _ 
                            "ail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.EmployeeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeName' in table 'vueAccountEmployeeTimeOffRequestApprove"& _ 
                            "dEmail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.EmployeeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInApprovalNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.InApprovalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInApprovalNull()
            Me(Me.tablevueAccountEmployeeTimeOffRequestApprovedEmail.InApprovalColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
