Option Strict Off
Option Explicit On

Partial Public Class AccountEmployeeTimeOffRequest
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountEmployeeTimeOffRequestApprovalPendingRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountEmployeeTimeOffRequestApprovalPending As vueAccountEmployeeTimeOffRequestApprovalPendingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoursOff() As Double
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.HoursOffColumn),Double)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.HoursOffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.StartDateColumn),Date)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EndDate() As Date
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.EndDateColumn),Date)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InApproval() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.InApprovalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InApproval' in table 'vueAccountEmployeeTimeOffRequestApprov"& _ 
                            "alPending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.InApprovalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Approved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.ApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Approved' in table 'vueAccountEmployeeTimeOffRequestApprovalPen"& _ 
                            "ding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.ApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rejected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.RejectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rejected' in table 'vueAccountEmployeeTimeOffRequestApprovalP"& _ 
                            "ending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.RejectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'vueAccountEmployeeTimeOffRequestApprov"& _ 
                            "alPending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.ApprovedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovedOn' in table 'vueAccountEmployeeTimeOffRequestApprova"& _ 
                            "lPending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.ApprovedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovedBy() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.ApprovedByColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovedBy' in table 'vueAccountEmployeeTimeOffRequestApprovalPe"& _ 
                            "nding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.ApprovedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DayOff() As Double
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.DayOffColumn),Double)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.DayOffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.CreatedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedOn' in table 'vueAccountEmployeeTimeOffRequestApprovalPe"& _ 
                            "nding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.CreatedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovalTypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.ApprovalTypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovalTypeName' in table 'vueAccountEmployeeTimeOffRequestAp"& _ 
                            "provalPending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.ApprovalTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountApprovalPathId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.AccountApprovalPathIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountApprovalPathId' in table 'vueAccountEmployeeTimeOffRequ"& _ 
                            "estApprovalPending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.AccountApprovalPathIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemApproverTypeId() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.SystemApproverTypeIdColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemApproverTypeId' in table 'vueAccountEmployeeTimeOffReque"& _ 
                            "stApprovalPending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.SystemApproverTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExternalUserId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.AccountExternalUserIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountExternalUserId' in table 'vueAccountEmployeeTimeOffRequ"& _ 
                            "estApprovalPending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.AccountExternalUserIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovalPathSequence() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.ApprovalPathSequenceColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovalPathSequence' in table 'vueAccountEmployeeTimeOffReque"& _ 
                            "stApprovalPending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.ApprovalPathSequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.AccountEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountEmployeeId' in table 'vueAccountEmployeeTimeOffRequestA"& _ 
                            "pprovalPending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.AccountEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeOffApprovalPathId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.TimeOffApprovalPathIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeOffApprovalPathId' in table 'vueAccountEmployeeTimeOffRequ"& _ 
                            "estApprovalPending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.TimeOffApprovalPathIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovedByEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.ApprovedByEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovedByEmployeeId' in table 'vueAccountEmployeeTimeOffReque"& _ 
                            "stApprovalPending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.ApprovedByEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovedOnApproval() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.ApprovedOnApprovalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovedOnApproval' in table 'vueAccountEmployeeTimeOffReques"& _ 
                            "tApprovalPending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.ApprovedOnApprovalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsRejected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.IsRejectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsRejected' in table 'vueAccountEmployeeTimeOffRequestApprovalP"& _ 
                            "ending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.IsRejectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsApproved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.IsApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsApproved' in table 'vueAccountEmployeeTimeOffRequestApprovalP"& _ 
                            "ending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.IsApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'vueAccountEmployeeTimeOffRequestApprovalP"& _ 
                            "ending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeOffApprovalTypeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.TimeOffApprovalTypeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeOffApprovalTypeId' in table 'vueAccountEmployeeTimeOffReque"& _ 
                            "stApprovalPending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.TimeOffApprovalTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstName' in table 'vueAccountEmployeeTimeOffRequestApprovalP"& _ 
                            "ending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastName' in table 'vueAccountEmployeeTimeOffRequestApprovalPe"& _ 
                            "nding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'vueAccountEmployeeTimeOffRequestApprovalP"& _ 
                            "ending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTimeOffType() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.AccountTimeOffTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountTimeOffType' in table 'vueAccountEmployeeTimeOffReques"& _ 
                            "tApprovalPending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.AccountTimeOffTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsTimeOffRequestRequired() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.IsTimeOffRequestRequiredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsTimeOffRequestRequired' in table 'vueAccountEmployeeTimeOff"& _ 
                            "RequestApprovalPending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.IsTimeOffRequestRequiredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.EMailAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMailAddress' in table 'vueAccountEmployeeTimeOffRequestApprov"& _ 
                            "alPending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.EMailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountApprovalTypeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.AccountApprovalTypeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountApprovalTypeId' in table 'vueAccountEmployeeTimeOffReque"& _ 
                            "stApprovalPending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.AccountApprovalTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxApprovalPathSequence() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.MaxApprovalPathSequenceColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxApprovalPathSequence' in table 'vueAccountEmployeeTimeOffRe"& _ 
                            "questApprovalPending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.MaxApprovalPathSequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeManagerId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.EmployeeManagerIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeManagerId' in table 'vueAccountEmployeeTimeOffRequest"& _ 
                            "ApprovalPending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeTimeOffRequestApprovalPending.EmployeeManagerIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
