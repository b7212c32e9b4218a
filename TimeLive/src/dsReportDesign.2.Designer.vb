Partial Public Class dsReportDesign
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AccountReportRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccountReport As AccountReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountReport.AccountIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountIdNull()
            Me(Me.tableAccountReport.AccountIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSystemReportTypeIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountReport.SystemReportTypeIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSystemReportTypeIdNull()
            Me(Me.tableAccountReport.SystemReportTypeIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSystemReportIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountReport.SystemReportIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSystemReportIdNull()
            Me(Me.tableAccountReport.SystemReportIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsConsolidatedNull() As Boolean
            Return Me.IsNull(Me.tableAccountReport.IsConsolidatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsConsolidatedNull()
            Me(Me.tableAccountReport.IsConsolidatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReportOrderNull() As Boolean
            Return Me.IsNull(Me.tableAccountReport.ReportOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReportOrderNull()
            Me(Me.tableAccountReport.ReportOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReportTitleNull() As Boolean
            Return Me.IsNull(Me.tableAccountReport.ReportTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReportTitleNull()
            Me(Me.tableAccountReport.ReportTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReportHeaderNull() As Boolean
            Return Me.IsNull(Me.tableAccountReport.ReportHeaderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReportHeaderNull()
            Me(Me.tableAccountReport.ReportHeaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReportFooterNull() As Boolean
            Return Me.IsNull(Me.tableAccountReport.ReportFooterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReportFooterNull()
            Me(Me.tableAccountReport.ReportFooterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetAccountReportColumnRows() As AccountReportColumnRow()
            If (Me.Table.ChildRelations("FK_AccountReportColumn_AccountReport") Is Nothing) Then
                Return New AccountReportColumnRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AccountReportColumn_AccountReport")),AccountReportColumnRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetAccountReportDataSourceMappingRows() As AccountReportDataSourceMappingRow()
            If (Me.Table.ChildRelations("FK_AccountReportDataSourceMapping_AccountReport") Is Nothing) Then
                Return New AccountReportDataSourceMappingRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AccountReportDataSourceMapping_AccountReport")),AccountReportDataSourceMappingRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetAccountReportGroupRows() As AccountReportGroupRow()
            If (Me.Table.ChildRelations("FK_AccountReportGroup_AccountReport") Is Nothing) Then
                Return New AccountReportGroupRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AccountReportGroup_AccountReport")),AccountReportGroupRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetAccountReportSummaryRows() As AccountReportSummaryRow()
            If (Me.Table.ChildRelations("FK_AccountReportSummary_AccountReport") Is Nothing) Then
                Return New AccountReportSummaryRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AccountReportSummary_AccountReport")),AccountReportSummaryRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AccountReportCategoryRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccountReportCategory As AccountReportCategoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccountReportCategory = CType(Me.Table,AccountReportCategoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountReportCategoryId() As Global.System.Guid
            Get
                Return CType(Me(Me.tableAccountReportCategory.AccountReportCategoryIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableAccountReportCategory.AccountReportCategoryIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountReportCategory() As String
            Get
                Return CType(Me(Me.tableAccountReportCategory.AccountReportCategoryColumn),String)
            End Get
            Set
                Me(Me.tableAccountReportCategory.AccountReportCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountReportCategory.AccountIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountId' in table 'AccountReportCategory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountReportCategory.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SequenceNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountReportCategory.SequenceNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SequenceNo' in table 'AccountReportCategory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountReportCategory.SequenceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountReportCategory.AccountIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountIdNull()
            Me(Me.tableAccountReportCategory.AccountIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSequenceNoNull() As Boolean
            Return Me.IsNull(Me.tableAccountReportCategory.SequenceNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSequenceNoNull()
            Me(Me.tableAccountReportCategory.SequenceNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SystemReportCalculationTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableSystemReportCalculationType As SystemReportCalculationTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSystemReportCalculationType = CType(Me.Table,SystemReportCalculationTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportCalculationTypeId() As Global.System.Guid
            Get
                Return CType(Me(Me.tableSystemReportCalculationType.SystemReportCalculationTypeIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableSystemReportCalculationType.SystemReportCalculationTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CalculationType() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemReportCalculationType.CalculationTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalculationType' in table 'SystemReportCalculationType' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemReportCalculationType.CalculationTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExcludeForCalculationSummary() As Boolean
            Get
                Return CType(Me(Me.tableSystemReportCalculationType.ExcludeForCalculationSummaryColumn),Boolean)
            End Get
            Set
                Me(Me.tableSystemReportCalculationType.ExcludeForCalculationSummaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCalculationTypeNull() As Boolean
            Return Me.IsNull(Me.tableSystemReportCalculationType.CalculationTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCalculationTypeNull()
            Me(Me.tableSystemReportCalculationType.CalculationTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SystemReportDataSourceRow
        Inherits Global.System.Data.DataRow
        
        Private tableSystemReportDataSource As SystemReportDataSourceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSystemReportDataSource = CType(Me.Table,SystemReportDataSourceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportDataSourceId() As Global.System.Guid
            Get
                Return CType(Me(Me.tableSystemReportDataSource.SystemReportDataSourceIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableSystemReportDataSource.SystemReportDataSourceIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportDataSourceName() As String
            Get
                Return CType(Me(Me.tableSystemReportDataSource.ReportDataSourceNameColumn),String)
            End Get
            Set
                Me(Me.tableSystemReportDataSource.ReportDataSourceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportDatasource() As String
            Get
                Return CType(Me(Me.tableSystemReportDataSource.ReportDatasourceColumn),String)
            End Get
            Set
                Me(Me.tableSystemReportDataSource.ReportDatasourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportDataSourceType() As String
            Get
                Return CType(Me(Me.tableSystemReportDataSource.ReportDataSourceTypeColumn),String)
            End Get
            Set
                Me(Me.tableSystemReportDataSource.ReportDataSourceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultIconPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemReportDataSource.DefaultIconPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultIconPath' in table 'SystemReportDataSource' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemReportDataSource.DefaultIconPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDefaultIconPathNull() As Boolean
            Return Me.IsNull(Me.tableSystemReportDataSource.DefaultIconPathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDefaultIconPathNull()
            Me(Me.tableSystemReportDataSource.DefaultIconPathColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vueSystemReportDataSourceFieldRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueSystemReportDataSourceField As vueSystemReportDataSourceFieldDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueSystemReportDataSourceField = CType(Me.Table,vueSystemReportDataSourceFieldDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportDataSourceFieldId() As Global.System.Guid
            Get
                Return CType(Me(Me.tablevueSystemReportDataSourceField.SystemReportDataSourceFieldIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablevueSystemReportDataSourceField.SystemReportDataSourceFieldIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportDataSourceId() As Global.System.Guid
            Get
                Return CType(Me(Me.tablevueSystemReportDataSourceField.SystemReportDataSourceIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablevueSystemReportDataSourceField.SystemReportDataSourceIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportDataSourceField() As String
            Get
                Return CType(Me(Me.tablevueSystemReportDataSourceField.SystemReportDataSourceFieldColumn),String)
            End Get
            Set
                Me(Me.tablevueSystemReportDataSourceField.SystemReportDataSourceFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportDataSourceFieldWidth() As Integer
            Get
                Return CType(Me(Me.tablevueSystemReportDataSourceField.SystemReportDataSourceFieldWidthColumn),Integer)
            End Get
            Set
                Me(Me.tablevueSystemReportDataSourceField.SystemReportDataSourceFieldWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultAvailable() As Boolean
            Get
                Return CType(Me(Me.tablevueSystemReportDataSourceField.DefaultAvailableColumn),Boolean)
            End Get
            Set
                Me(Me.tablevueSystemReportDataSourceField.DefaultAvailableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrencyField() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueSystemReportDataSourceField.CurrencyFieldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyField' in table 'vueSystemReportDataSourceField' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueSystemReportDataSourceField.CurrencyFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Formula() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueSystemReportDataSourceField.FormulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Formula' in table 'vueSystemReportDataSourceField' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablevueSystemReportDataSourceField.FormulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportDataSourceFieldColumnOrder() As Integer
            Get
                Return CType(Me(Me.tablevueSystemReportDataSourceField.SystemReportDataSourceFieldColumnOrderColumn),Integer)
            End Get
            Set
                Me(Me.tablevueSystemReportDataSourceField.SystemReportDataSourceFieldColumnOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportFieldTypeId() As Global.System.Guid
            Get
                Return CType(Me(Me.tablevueSystemReportDataSourceField.SystemReportFieldTypeIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablevueSystemReportDataSourceField.SystemReportFieldTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportDataSourceFieldCaption() As String
            Get
                Return CType(Me(Me.tablevueSystemReportDataSourceField.SystemReportDataSourceFieldCaptionColumn),String)
            End Get
            Set
                Me(Me.tablevueSystemReportDataSourceField.SystemReportDataSourceFieldCaptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueSystemReportDataSourceField.ReportNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportName' in table 'vueSystemReportDataSourceField' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueSystemReportDataSourceField.ReportNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueSystemReportDataSourceField.ReportDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportDescription' in table 'vueSystemReportDataSourceField'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueSystemReportDataSourceField.ReportDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportIconPath() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueSystemReportDataSourceField.ReportIconPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportIconPath' in table 'vueSystemReportDataSourceField' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueSystemReportDataSourceField.ReportIconPathColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
