Option Strict Off
Option Explicit On

Partial Public Class TimeLiveDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountExpenseTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountExpenseType As vueAccountExpenseTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountTaxCodeIdNull()
            Me(Me.tablevueAccountExpenseType.AccountTaxCodeIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTaxCodeNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseType.TaxCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTaxCodeNull()
            Me(Me.tablevueAccountExpenseType.TaxCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQuantityFieldCaptionNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseType.QuantityFieldCaptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQuantityFieldCaptionNull()
            Me(Me.tablevueAccountExpenseType.QuantityFieldCaptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFormulaNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseType.FormulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFormulaNull()
            Me(Me.tablevueAccountExpenseType.FormulaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vueAccountExpenseWithTaxCodeRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountExpenseWithTaxCode As vueAccountExpenseWithTaxCodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueAccountExpenseWithTaxCode = CType(Me.Table,vueAccountExpenseWithTaxCodeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseTypeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseWithTaxCode.AccountExpenseTypeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountExpenseTypeId' in table 'vueAccountExpenseWithTaxCode'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseWithTaxCode.AccountExpenseTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExpenseType() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseWithTaxCode.ExpenseTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExpenseType' in table 'vueAccountExpenseWithTaxCode' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseWithTaxCode.ExpenseTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseWithTaxCode.AccountExpenseIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseWithTaxCode.AccountExpenseIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Return CType(Me(Me.tablevueAccountExpenseWithTaxCode.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseWithTaxCode.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsQuantityField() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseWithTaxCode.IsQuantityFieldColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsQuantityField' in table 'vueAccountExpenseWithTaxCode' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseWithTaxCode.IsQuantityFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QuantityFieldCaption() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseWithTaxCode.QuantityFieldCaptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QuantityFieldCaption' in table 'vueAccountExpenseWithTaxCode"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseWithTaxCode.QuantityFieldCaptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTaxCodeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseWithTaxCode.AccountTaxCodeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountTaxCodeId' in table 'vueAccountExpenseWithTaxCode' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseWithTaxCode.AccountTaxCodeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Formula() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseWithTaxCode.FormulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Formula' in table 'vueAccountExpenseWithTaxCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseWithTaxCode.FormulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseWithTaxCode.TaxCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxCode' in table 'vueAccountExpenseWithTaxCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseWithTaxCode.TaxCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTaxZoneId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseWithTaxCode.AccountTaxZoneIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountTaxZoneId' in table 'vueAccountExpenseWithTaxCode' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseWithTaxCode.AccountTaxZoneIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultExpenseRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseWithTaxCode.DefaultExpenseRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultExpenseRate' in table 'vueAccountExpenseWithTaxCode' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseWithTaxCode.DefaultExpenseRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DisabledEditingOfRate() As Boolean
            Get
                Return CType(Me(Me.tablevueAccountExpenseWithTaxCode.DisabledEditingOfRateColumn),Boolean)
            End Get
            Set
                Me(Me.tablevueAccountExpenseWithTaxCode.DisabledEditingOfRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountExpenseTypeIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseWithTaxCode.AccountExpenseTypeIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountExpenseTypeIdNull()
            Me(Me.tablevueAccountExpenseWithTaxCode.AccountExpenseTypeIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsExpenseTypeNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseWithTaxCode.ExpenseTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetExpenseTypeNull()
            Me(Me.tablevueAccountExpenseWithTaxCode.ExpenseTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsQuantityFieldNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseWithTaxCode.IsQuantityFieldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsQuantityFieldNull()
            Me(Me.tablevueAccountExpenseWithTaxCode.IsQuantityFieldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQuantityFieldCaptionNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseWithTaxCode.QuantityFieldCaptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQuantityFieldCaptionNull()
            Me(Me.tablevueAccountExpenseWithTaxCode.QuantityFieldCaptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountTaxCodeIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseWithTaxCode.AccountTaxCodeIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountTaxCodeIdNull()
            Me(Me.tablevueAccountExpenseWithTaxCode.AccountTaxCodeIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFormulaNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseWithTaxCode.FormulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFormulaNull()
            Me(Me.tablevueAccountExpenseWithTaxCode.FormulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTaxCodeNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseWithTaxCode.TaxCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTaxCodeNull()
            Me(Me.tablevueAccountExpenseWithTaxCode.TaxCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountTaxZoneIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseWithTaxCode.AccountTaxZoneIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountTaxZoneIdNull()
            Me(Me.tablevueAccountExpenseWithTaxCode.AccountTaxZoneIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDefaultExpenseRateNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseWithTaxCode.DefaultExpenseRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDefaultExpenseRateNull()
            Me(Me.tablevueAccountExpenseWithTaxCode.DefaultExpenseRateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AccountAttachmentsRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccountAttachments As AccountAttachmentsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccountAttachments = CType(Me.Table,AccountAttachmentsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountAttachmentId() As Integer
            Get
                Return CType(Me(Me.tableAccountAttachments.AccountAttachmentIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountAttachments.AccountAttachmentIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountAttachmentTypeId() As Integer
            Get
                Return CType(Me(Me.tableAccountAttachments.AccountAttachmentTypeIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountAttachments.AccountAttachmentTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseEntryId() As Integer
            Get
                Return CType(Me(Me.tableAccountAttachments.AccountExpenseEntryIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountAttachments.AccountExpenseEntryIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AttachmentName() As String
            Get
                Return CType(Me(Me.tableAccountAttachments.AttachmentNameColumn),String)
            End Get
            Set
                Me(Me.tableAccountAttachments.AttachmentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AttachmentLocalPath() As String
            Get
                Return CType(Me(Me.tableAccountAttachments.AttachmentLocalPathColumn),String)
            End Get
            Set
                Me(Me.tableAccountAttachments.AttachmentLocalPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedOn() As Date
            Get
                Return CType(Me(Me.tableAccountAttachments.CreatedOnColumn),Date)
            End Get
            Set
                Me(Me.tableAccountAttachments.CreatedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedByEmployeeId() As Integer
            Get
                Return CType(Me(Me.tableAccountAttachments.CreatedByEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountAttachments.CreatedByEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedOn() As Date
            Get
                Return CType(Me(Me.tableAccountAttachments.ModifiedOnColumn),Date)
            End Get
            Set
                Me(Me.tableAccountAttachments.ModifiedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedByEmployeeId() As Integer
            Get
                Return CType(Me(Me.tableAccountAttachments.ModifiedByEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountAttachments.ModifiedByEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseEntryRow() As AccountExpenseEntryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountAttachments_AccountExpenseEntry")),AccountExpenseEntryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountAttachments_AccountExpenseEntry"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SystemAttachmentTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableSystemAttachmentType As SystemAttachmentTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSystemAttachmentType = CType(Me.Table,SystemAttachmentTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemAttachmentTypeId() As Integer
            Get
                Return CType(Me(Me.tableSystemAttachmentType.SystemAttachmentTypeIdColumn),Integer)
            End Get
            Set
                Me(Me.tableSystemAttachmentType.SystemAttachmentTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemAttachmentType() As String
            Get
                Return CType(Me(Me.tableSystemAttachmentType.SystemAttachmentTypeColumn),String)
            End Get
            Set
                Me(Me.tableSystemAttachmentType.SystemAttachmentTypeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vueAccountExpenseEntryApprovalPendingEmailRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountExpenseEntryApprovalPendingEmail As vueAccountExpenseEntryApprovalPendingEmailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueAccountExpenseEntryApprovalPendingEmail = CType(Me.Table,vueAccountExpenseEntryApprovalPendingEmailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmail.AccountProjectIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountProjectId' in table 'vueAccountExpenseEntryApprovalPen"& _ 
                            "dingEmail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmail.AccountProjectIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LeaderEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseEntryApprovalPendingEmail.LeaderEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeaderEmployeeId' in table 'vueAccountExpenseEntryApprovalPen"& _ 
                            "dingEmail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseEntryApprovalPendingEmail.LeaderEmployeeIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
