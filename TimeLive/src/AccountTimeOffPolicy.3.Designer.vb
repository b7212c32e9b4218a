Option Strict Off
Option Explicit On

Partial Public Class AccountTimeOffPolicy
    Inherits Global.System.Data.DataSet

    Partial Public Class vueAccountTimeOffPolicyDetailRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemEarnPeriodId() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeOffPolicyDetail.SystemEarnPeriodIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemEarnPeriodId' in table 'vueAccountTimeOffPolicyDetail'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeOffPolicyDetail.SystemEarnPeriodIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemResetToZeroTypeId() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeOffPolicyDetail.SystemResetToZeroTypeIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemResetToZeroTypeId' in table 'vueAccountTimeOffPolicyDetai"& _ 
                            "l' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeOffPolicyDetail.SystemResetToZeroTypeIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ResetToHours() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeOffPolicyDetail.ResetToHoursColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResetToHours' in table 'vueAccountTimeOffPolicyDetail' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeOffPolicyDetail.ResetToHoursColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EarnHours() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeOffPolicyDetail.EarnHoursColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EarnHours' in table 'vueAccountTimeOffPolicyDetail' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeOffPolicyDetail.EarnHoursColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaximumAvailable() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeOffPolicyDetail.MaximumAvailableColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaximumAvailable' in table 'vueAccountTimeOffPolicyDetail' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeOffPolicyDetail.MaximumAvailableColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountTimeOffPolicyDetail.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountTimeOffPolicyDetail.AccountIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedByEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeOffPolicyDetail.CreatedByEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedByEmployeeId' in table 'vueAccountTimeOffPolicyDetail'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeOffPolicyDetail.CreatedByEmployeeIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeOffPolicyDetail.CreatedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedOn' in table 'vueAccountTimeOffPolicyDetail' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeOffPolicyDetail.CreatedOnColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedByEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeOffPolicyDetail.ModifiedByEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedByEmployeeId' in table 'vueAccountTimeOffPolicyDetail'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeOffPolicyDetail.ModifiedByEmployeeIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeOffPolicyDetail.ModifiedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedOn' in table 'vueAccountTimeOffPolicyDetail' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeOffPolicyDetail.ModifiedOnColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MasterTimeOffPolicyDetailId() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeOffPolicyDetail.MasterTimeOffPolicyDetailIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterTimeOffPolicyDetailId' in table 'vueAccountTimeOffPolicyD"& _ 
                            "etail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeOffPolicyDetail.MasterTimeOffPolicyDetailIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTimeOffPolicy() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeOffPolicyDetail.AccountTimeOffPolicyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountTimeOffPolicy' in table 'vueAccountTimeOffPolicyDetail'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeOffPolicyDetail.AccountTimeOffPolicyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MasterTimeOffPolicyId() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeOffPolicyDetail.MasterTimeOffPolicyIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterTimeOffPolicyId' in table 'vueAccountTimeOffPolicyDetai"& _ 
                            "l' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeOffPolicyDetail.MasterTimeOffPolicyIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTimeOffType() As String
            Get
                Return CType(Me(Me.tablevueAccountTimeOffPolicyDetail.AccountTimeOffTypeColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountTimeOffPolicyDetail.AccountTimeOffTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsTimeOffRequestRequired() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeOffPolicyDetail.IsTimeOffRequestRequiredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsTimeOffRequestRequired' in table 'vueAccountTimeOffPolicyDe"& _ 
                            "tail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeOffPolicyDetail.IsTimeOffRequestRequiredColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MasterTimeOffTypeId() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeOffPolicyDetail.MasterTimeOffTypeIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterTimeOffTypeId' in table 'vueAccountTimeOffPolicyDetail'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeOffPolicyDetail.MasterTimeOffTypeIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InitialSetToHours() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeOffPolicyDetail.InitialSetToHoursColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InitialSetToHours' in table 'vueAccountTimeOffPolicyDetail' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeOffPolicyDetail.InitialSetToHoursColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EffectiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountTimeOffPolicyDetail.EffectiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EffectiveDate' in table 'vueAccountTimeOffPolicyDetail' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountTimeOffPolicyDetail.EffectiveDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountTimeOffPolicyDetailIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeOffPolicyDetail.AccountTimeOffPolicyDetailIdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountTimeOffPolicyDetailIdNull()
            Me(Me.tablevueAccountTimeOffPolicyDetail.AccountTimeOffPolicyDetailIdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountTimeOffPolicyIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeOffPolicyDetail.AccountTimeOffPolicyIdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountTimeOffPolicyIdNull()
            Me(Me.tablevueAccountTimeOffPolicyDetail.AccountTimeOffPolicyIdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSystemEarnPeriodIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeOffPolicyDetail.SystemEarnPeriodIdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSystemEarnPeriodIdNull()
            Me(Me.tablevueAccountTimeOffPolicyDetail.SystemEarnPeriodIdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSystemResetToZeroTypeIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeOffPolicyDetail.SystemResetToZeroTypeIdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSystemResetToZeroTypeIdNull()
            Me(Me.tablevueAccountTimeOffPolicyDetail.SystemResetToZeroTypeIdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsResetToHoursNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeOffPolicyDetail.ResetToHoursColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetResetToHoursNull()
            Me(Me.tablevueAccountTimeOffPolicyDetail.ResetToHoursColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEarnHoursNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeOffPolicyDetail.EarnHoursColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEarnHoursNull()
            Me(Me.tablevueAccountTimeOffPolicyDetail.EarnHoursColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMaximumAvailableNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeOffPolicyDetail.MaximumAvailableColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMaximumAvailableNull()
            Me(Me.tablevueAccountTimeOffPolicyDetail.MaximumAvailableColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCreatedByEmployeeIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeOffPolicyDetail.CreatedByEmployeeIdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCreatedByEmployeeIdNull()
            Me(Me.tablevueAccountTimeOffPolicyDetail.CreatedByEmployeeIdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCreatedOnNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeOffPolicyDetail.CreatedOnColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCreatedOnNull()
            Me(Me.tablevueAccountTimeOffPolicyDetail.CreatedOnColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsModifiedByEmployeeIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeOffPolicyDetail.ModifiedByEmployeeIdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetModifiedByEmployeeIdNull()
            Me(Me.tablevueAccountTimeOffPolicyDetail.ModifiedByEmployeeIdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsModifiedOnNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeOffPolicyDetail.ModifiedOnColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetModifiedOnNull()
            Me(Me.tablevueAccountTimeOffPolicyDetail.ModifiedOnColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMasterTimeOffPolicyDetailIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeOffPolicyDetail.MasterTimeOffPolicyDetailIdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMasterTimeOffPolicyDetailIdNull()
            Me(Me.tablevueAccountTimeOffPolicyDetail.MasterTimeOffPolicyDetailIdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountTimeOffPolicyNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeOffPolicyDetail.AccountTimeOffPolicyColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountTimeOffPolicyNull()
            Me(Me.tablevueAccountTimeOffPolicyDetail.AccountTimeOffPolicyColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMasterTimeOffPolicyIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeOffPolicyDetail.MasterTimeOffPolicyIdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMasterTimeOffPolicyIdNull()
            Me(Me.tablevueAccountTimeOffPolicyDetail.MasterTimeOffPolicyIdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsTimeOffRequestRequiredNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeOffPolicyDetail.IsTimeOffRequestRequiredColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsTimeOffRequestRequiredNull()
            Me(Me.tablevueAccountTimeOffPolicyDetail.IsTimeOffRequestRequiredColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMasterTimeOffTypeIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeOffPolicyDetail.MasterTimeOffTypeIdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMasterTimeOffTypeIdNull()
            Me(Me.tablevueAccountTimeOffPolicyDetail.MasterTimeOffTypeIdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInitialSetToHoursNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeOffPolicyDetail.InitialSetToHoursColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInitialSetToHoursNull()
            Me(Me.tablevueAccountTimeOffPolicyDetail.InitialSetToHoursColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEffectiveDateNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountTimeOffPolicyDetail.EffectiveDateColumn)
        End Function

    End Class

End Class
