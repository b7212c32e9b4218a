Partial Public Class AccountTimeOffPolicy
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AccountTimeOffPolicyRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccountTimeOffPolicy As AccountTimeOffPolicyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTimeOffPolicyId() As Global.System.Guid
            Get
                Return CType(Me(Me.tableAccountTimeOffPolicy.AccountTimeOffPolicyIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicy.AccountTimeOffPolicyIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTimeOffPolicy() As String
            Get
                Return CType(Me(Me.tableAccountTimeOffPolicy.AccountTimeOffPolicyColumn),String)
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicy.AccountTimeOffPolicyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Return CType(Me(Me.tableAccountTimeOffPolicy.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicy.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MasterTimeOffPolicyId() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeOffPolicy.MasterTimeOffPolicyIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterTimeOffPolicyId' in table 'AccountTimeOffPolicy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicy.MasterTimeOffPolicyIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedByEmployeeId() As Integer
            Get
                Return CType(Me(Me.tableAccountTimeOffPolicy.CreatedByEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicy.CreatedByEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedOn() As Date
            Get
                Return CType(Me(Me.tableAccountTimeOffPolicy.CreatedOnColumn),Date)
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicy.CreatedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedByEmployeeId() As Integer
            Get
                Return CType(Me(Me.tableAccountTimeOffPolicy.ModifiedByEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicy.ModifiedByEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedOn() As Date
            Get
                Return CType(Me(Me.tableAccountTimeOffPolicy.ModifiedOnColumn),Date)
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicy.ModifiedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsDisabled() As Boolean
            Get
                Return CType(Me(Me.tableAccountTimeOffPolicy.IsDisabledColumn),Boolean)
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicy.IsDisabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMasterTimeOffPolicyIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountTimeOffPolicy.MasterTimeOffPolicyIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMasterTimeOffPolicyIdNull()
            Me(Me.tableAccountTimeOffPolicy.MasterTimeOffPolicyIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetAccountTimeOffPolicyDetailRows() As AccountTimeOffPolicyDetailRow()
            If (Me.Table.ChildRelations("FK_AccountTimeOffPolicyDetail_AccountTimeOffPolicy") Is Nothing) Then
                Return New AccountTimeOffPolicyDetailRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AccountTimeOffPolicyDetail_AccountTimeOffPolicy")),AccountTimeOffPolicyDetailRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AccountTimeOffPolicyDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccountTimeOffPolicyDetail As AccountTimeOffPolicyDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccountTimeOffPolicyDetail = CType(Me.Table,AccountTimeOffPolicyDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTimeOffPolicyDetailId() As Global.System.Guid
            Get
                Return CType(Me(Me.tableAccountTimeOffPolicyDetail.AccountTimeOffPolicyDetailIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicyDetail.AccountTimeOffPolicyDetailIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTimeOffPolicyId() As Global.System.Guid
            Get
                Return CType(Me(Me.tableAccountTimeOffPolicyDetail.AccountTimeOffPolicyIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicyDetail.AccountTimeOffPolicyIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTimeOffTypeId() As Global.System.Guid
            Get
                Return CType(Me(Me.tableAccountTimeOffPolicyDetail.AccountTimeOffTypeIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicyDetail.AccountTimeOffTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemEarnPeriodId() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeOffPolicyDetail.SystemEarnPeriodIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemEarnPeriodId' in table 'AccountTimeOffPolicyDetail' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicyDetail.SystemEarnPeriodIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemResetToZeroTypeId() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeOffPolicyDetail.SystemResetToZeroTypeIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemResetToZeroTypeId' in table 'AccountTimeOffPolicyDetail' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicyDetail.SystemResetToZeroTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ResetToHours() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeOffPolicyDetail.ResetToHoursColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResetToHours' in table 'AccountTimeOffPolicyDetail' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicyDetail.ResetToHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EarnHours() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeOffPolicyDetail.EarnHoursColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EarnHours' in table 'AccountTimeOffPolicyDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicyDetail.EarnHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaximumAvailable() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeOffPolicyDetail.MaximumAvailableColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaximumAvailable' in table 'AccountTimeOffPolicyDetail' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicyDetail.MaximumAvailableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Return CType(Me(Me.tableAccountTimeOffPolicyDetail.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicyDetail.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedByEmployeeId() As Integer
            Get
                Return CType(Me(Me.tableAccountTimeOffPolicyDetail.CreatedByEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicyDetail.CreatedByEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedOn() As Date
            Get
                Return CType(Me(Me.tableAccountTimeOffPolicyDetail.CreatedOnColumn),Date)
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicyDetail.CreatedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedByEmployeeId() As Integer
            Get
                Return CType(Me(Me.tableAccountTimeOffPolicyDetail.ModifiedByEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicyDetail.ModifiedByEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedOn() As Date
            Get
                Return CType(Me(Me.tableAccountTimeOffPolicyDetail.ModifiedOnColumn),Date)
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicyDetail.ModifiedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MasterTimeOffPolicyDetailId() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeOffPolicyDetail.MasterTimeOffPolicyDetailIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterTimeOffPolicyDetailId' in table 'AccountTimeOffPolicyDeta"& _ 
                            "il' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicyDetail.MasterTimeOffPolicyDetailIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InitialSetToHours() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeOffPolicyDetail.InitialSetToHoursColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InitialSetToHours' in table 'AccountTimeOffPolicyDetail' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicyDetail.InitialSetToHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EffectiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAccountTimeOffPolicyDetail.EffectiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EffectiveDate' in table 'AccountTimeOffPolicyDetail' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTimeOffPolicyDetail.EffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTimeOffPolicyRow() As AccountTimeOffPolicyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountTimeOffPolicyDetail_AccountTimeOffPolicy")),AccountTimeOffPolicyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountTimeOffPolicyDetail_AccountTimeOffPolicy"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSystemEarnPeriodIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountTimeOffPolicyDetail.SystemEarnPeriodIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSystemEarnPeriodIdNull()
            Me(Me.tableAccountTimeOffPolicyDetail.SystemEarnPeriodIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSystemResetToZeroTypeIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountTimeOffPolicyDetail.SystemResetToZeroTypeIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSystemResetToZeroTypeIdNull()
            Me(Me.tableAccountTimeOffPolicyDetail.SystemResetToZeroTypeIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsResetToHoursNull() As Boolean
            Return Me.IsNull(Me.tableAccountTimeOffPolicyDetail.ResetToHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetResetToHoursNull()
            Me(Me.tableAccountTimeOffPolicyDetail.ResetToHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEarnHoursNull() As Boolean
            Return Me.IsNull(Me.tableAccountTimeOffPolicyDetail.EarnHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEarnHoursNull()
            Me(Me.tableAccountTimeOffPolicyDetail.EarnHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMaximumAvailableNull() As Boolean
            Return Me.IsNull(Me.tableAccountTimeOffPolicyDetail.MaximumAvailableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMaximumAvailableNull()
            Me(Me.tableAccountTimeOffPolicyDetail.MaximumAvailableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMasterTimeOffPolicyDetailIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountTimeOffPolicyDetail.MasterTimeOffPolicyDetailIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMasterTimeOffPolicyDetailIdNull()
            Me(Me.tableAccountTimeOffPolicyDetail.MasterTimeOffPolicyDetailIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInitialSetToHoursNull() As Boolean
            Return Me.IsNull(Me.tableAccountTimeOffPolicyDetail.InitialSetToHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInitialSetToHoursNull()
            Me(Me.tableAccountTimeOffPolicyDetail.InitialSetToHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEffectiveDateNull() As Boolean
            Return Me.IsNull(Me.tableAccountTimeOffPolicyDetail.EffectiveDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEffectiveDateNull()
            Me(Me.tableAccountTimeOffPolicyDetail.EffectiveDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vueAccountTimeOffPolicyDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountTimeOffPolicyDetail As vueAccountTimeOffPolicyDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueAccountTimeOffPolicyDetail = CType(Me.Table,vueAccountTimeOffPolicyDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTimeOffPolicyDetailId() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeOffPolicyDetail.AccountTimeOffPolicyDetailIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountTimeOffPolicyDetailId' in table 'vueAccountTimeOffPolicyDe"& _ 
                            "tail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeOffPolicyDetail.AccountTimeOffPolicyDetailIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTimeOffPolicyId() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeOffPolicyDetail.AccountTimeOffPolicyIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountTimeOffPolicyId' in table 'vueAccountTimeOffPolicyDetail' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeOffPolicyDetail.AccountTimeOffPolicyIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTimeOffTypeId() As Global.System.Guid
            Get
                Return CType(Me(Me.tablevueAccountTimeOffPolicyDetail.AccountTimeOffTypeIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablevueAccountTimeOffPolicyDetail.AccountTimeOffTypeIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
