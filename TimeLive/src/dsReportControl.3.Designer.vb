Option Strict Off
Option Explicit On

Partial Public Class dsReportControl
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountReportGroupRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CurrencyField() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReportGroup.CurrencyFieldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyField' in table 'vueAccountReportGroup' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.CurrencyFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Formula() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReportGroup.FormulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Formula' in table 'vueAccountReportGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.FormulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SystemReportDataSourceFieldColumnOrder() As Integer
            Get
                Return CType(Me(Me.tablevueAccountReportGroup.SystemReportDataSourceFieldColumnOrderColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.SystemReportDataSourceFieldColumnOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SystemReportFieldTypeId() As System.Guid
            Get
                Dim value As Object = Me(Me.tablevueAccountReportGroup.SystemReportFieldTypeIdColumn)
                If (value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.SystemReportFieldTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SystemReportDataSourceFieldCaption() As String
            Get
                Return CType(Me(Me.tablevueAccountReportGroup.SystemReportDataSourceFieldCaptionColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.SystemReportDataSourceFieldCaptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ReportDataSourceName() As String
            Get
                Return CType(Me(Me.tablevueAccountReportGroup.ReportDataSourceNameColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.ReportDataSourceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ReportDatasource() As String
            Get
                Return CType(Me(Me.tablevueAccountReportGroup.ReportDatasourceColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.ReportDatasourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ReportDataSourceType() As String
            Get
                Return CType(Me(Me.tablevueAccountReportGroup.ReportDataSourceTypeColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.ReportDataSourceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SystemReportFieldType() As String
            Get
                Return CType(Me(Me.tablevueAccountReportGroup.SystemReportFieldTypeColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.SystemReportFieldTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AccountReportCategoryId() As System.Guid
            Get
                Dim value As Object = Me(Me.tablevueAccountReportGroup.AccountReportCategoryIdColumn)
                If (value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.AccountReportCategoryIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ReportName() As String
            Get
                Return CType(Me(Me.tablevueAccountReportGroup.ReportNameColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.ReportNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ReportDescription() As String
            Get
                Return CType(Me(Me.tablevueAccountReportGroup.ReportDescriptionColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.ReportDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ReportIconPath() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReportGroup.ReportIconPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportIconPath' in table 'vueAccountReportGroup' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.ReportIconPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AccountId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReportGroup.AccountIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountId' in table 'vueAccountReportGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsCurrencyFieldNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountReportGroup.CurrencyFieldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetCurrencyFieldNull()
            Me(Me.tablevueAccountReportGroup.CurrencyFieldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFormulaNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountReportGroup.FormulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFormulaNull()
            Me(Me.tablevueAccountReportGroup.FormulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsReportIconPathNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountReportGroup.ReportIconPathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetReportIconPathNull()
            Me(Me.tablevueAccountReportGroup.ReportIconPathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsAccountIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountReportGroup.AccountIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetAccountIdNull()
            Me(Me.tablevueAccountReportGroup.AccountIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vueAccountReportSummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountReportSummary As vueAccountReportSummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueAccountReportSummary = CType(Me.Table,vueAccountReportSummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AccountReportSummaryId() As System.Guid
            Get
                Dim value As Object = Me(Me.tablevueAccountReportSummary.AccountReportSummaryIdColumn)
                If (value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.AccountReportSummaryIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AccountReportGroupId() As System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tablevueAccountReportSummary.AccountReportGroupIdColumn)
                    If (value Is Nothing) Then
                        Return New System.Guid()
                    Else
                        Return CType(value,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountReportGroupId' in table 'vueAccountReportSummary'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.AccountReportGroupIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AccountReportId() As System.Guid
            Get
                Dim value As Object = Me(Me.tablevueAccountReportSummary.AccountReportIdColumn)
                If (value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.AccountReportIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SystemReportCalculationTypeId() As System.Guid
            Get
                Dim value As Object = Me(Me.tablevueAccountReportSummary.SystemReportCalculationTypeIdColumn)
                If (value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.SystemReportCalculationTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AccountReportColumnId() As System.Guid
            Get
                Dim value As Object = Me(Me.tablevueAccountReportSummary.AccountReportColumnIdColumn)
                If (value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.AccountReportColumnIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SummaryCaption() As String
            Get
                Return CType(Me(Me.tablevueAccountReportSummary.SummaryCaptionColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.SummaryCaptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property IsShowGroupTotal() As Boolean
            Get
                Return CType(Me(Me.tablevueAccountReportSummary.IsShowGroupTotalColumn),Boolean)
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.IsShowGroupTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property IsShowGrandTotal() As Boolean
            Get
                Return CType(Me(Me.tablevueAccountReportSummary.IsShowGrandTotalColumn),Boolean)
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.IsShowGrandTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CalculationType() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReportSummary.CalculationTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalculationType' in table 'vueAccountReportSummary' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.CalculationTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ReportGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReportSummary.ReportGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportGroup' in table 'vueAccountReportSummary' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.ReportGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ReportGroupFieldLabel() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReportSummary.ReportGroupFieldLabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportGroupFieldLabel' in table 'vueAccountReportSummary"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.ReportGroupFieldLabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ReportGroupFieldOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReportSummary.ReportGroupFieldOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportGroupFieldOrder' in table 'vueAccountReportSummary"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.ReportGroupFieldOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Caption() As String
            Get
                Return CType(Me(Me.tablevueAccountReportSummary.CaptionColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.CaptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ColumnOrder() As Integer
            Get
                Return CType(Me(Me.tablevueAccountReportSummary.ColumnOrderColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.ColumnOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ReportName() As String
            Get
                Return CType(Me(Me.tablevueAccountReportSummary.ReportNameColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.ReportNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ReportDescription() As String
            Get
                Return CType(Me(Me.tablevueAccountReportSummary.ReportDescriptionColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.ReportDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ReportIconPath() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReportSummary.ReportIconPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportIconPath' in table 'vueAccountReportSummary' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.ReportIconPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AccountId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReportSummary.AccountIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountId' in table 'vueAccountReportSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ReportDataSourceName() As String
            Get
                Return CType(Me(Me.tablevueAccountReportSummary.ReportDataSourceNameColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.ReportDataSourceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ReportDatasource() As String
            Get
                Return CType(Me(Me.tablevueAccountReportSummary.ReportDatasourceColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.ReportDatasourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ReportDataSourceType() As String
            Get
                Return CType(Me(Me.tablevueAccountReportSummary.ReportDataSourceTypeColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.ReportDataSourceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SystemReportDataSourceField() As String
            Get
                Return CType(Me(Me.tablevueAccountReportSummary.SystemReportDataSourceFieldColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.SystemReportDataSourceFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SystemReportDataSourceFieldWidth() As Integer
            Get
                Return CType(Me(Me.tablevueAccountReportSummary.SystemReportDataSourceFieldWidthColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.SystemReportDataSourceFieldWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DefaultAvailable() As Boolean
            Get
                Return CType(Me(Me.tablevueAccountReportSummary.DefaultAvailableColumn),Boolean)
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.DefaultAvailableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CurrencyField() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReportSummary.CurrencyFieldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyField' in table 'vueAccountReportSummary' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.CurrencyFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Formula() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReportSummary.FormulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Formula' in table 'vueAccountReportSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.FormulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SystemReportDataSourceFieldColumnOrder() As Integer
            Get
                Return CType(Me(Me.tablevueAccountReportSummary.SystemReportDataSourceFieldColumnOrderColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.SystemReportDataSourceFieldColumnOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SystemReportFieldTypeId() As System.Guid
            Get
                Dim value As Object = Me(Me.tablevueAccountReportSummary.SystemReportFieldTypeIdColumn)
                If (value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.SystemReportFieldTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SystemReportDataSourceFieldCaption() As String
            Get
                Return CType(Me(Me.tablevueAccountReportSummary.SystemReportDataSourceFieldCaptionColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.SystemReportDataSourceFieldCaptionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
