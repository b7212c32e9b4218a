Partial Public Class dsReportDesign
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AccountReportDataSourceMappingRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccountReportDataSourceMapping As AccountReportDataSourceMappingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountReportId() As System.Guid
            Get
                Return CType(Me(Me.tableAccountReportDataSourceMapping.AccountReportIdColumn),System.Guid)
            End Get
            Set
                Me(Me.tableAccountReportDataSourceMapping.AccountReportIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportDataSourceId() As System.Guid
            Get
                Return CType(Me(Me.tableAccountReportDataSourceMapping.SystemReportDataSourceIdColumn),System.Guid)
            End Get
            Set
                Me(Me.tableAccountReportDataSourceMapping.SystemReportDataSourceIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountReportRow() As AccountReportRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountReportDataSourceMapping_AccountReport")),AccountReportRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountReportDataSourceMapping_AccountReport"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AccountReportGroupRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccountReportGroup As AccountReportGroupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccountReportGroup = CType(Me.Table,AccountReportGroupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountReportGroupId() As System.Guid
            Get
                Return CType(Me(Me.tableAccountReportGroup.AccountReportGroupIdColumn),System.Guid)
            End Get
            Set
                Me(Me.tableAccountReportGroup.AccountReportGroupIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountReportId() As System.Guid
            Get
                Return CType(Me(Me.tableAccountReportGroup.AccountReportIdColumn),System.Guid)
            End Get
            Set
                Me(Me.tableAccountReportGroup.AccountReportIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportGroup() As String
            Get
                Return CType(Me(Me.tableAccountReportGroup.ReportGroupColumn),String)
            End Get
            Set
                Me(Me.tableAccountReportGroup.ReportGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportGroupFieldLabel() As String
            Get
                Return CType(Me(Me.tableAccountReportGroup.ReportGroupFieldLabelColumn),String)
            End Get
            Set
                Me(Me.tableAccountReportGroup.ReportGroupFieldLabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportGroupFieldOrder() As Integer
            Get
                Return CType(Me(Me.tableAccountReportGroup.ReportGroupFieldOrderColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountReportGroup.ReportGroupFieldOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportDataSourceFieldId() As System.Guid
            Get
                Return CType(Me(Me.tableAccountReportGroup.SystemReportDataSourceFieldIdColumn),System.Guid)
            End Get
            Set
                Me(Me.tableAccountReportGroup.SystemReportDataSourceFieldIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountReportRow() As AccountReportRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountReportGroup_AccountReport")),AccountReportRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountReportGroup_AccountReport"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AccountReportSummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccountReportSummary As AccountReportSummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccountReportSummary = CType(Me.Table,AccountReportSummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountReportSummaryId() As System.Guid
            Get
                Return CType(Me(Me.tableAccountReportSummary.AccountReportSummaryIdColumn),System.Guid)
            End Get
            Set
                Me(Me.tableAccountReportSummary.AccountReportSummaryIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountReportGroupId() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableAccountReportSummary.AccountReportGroupIdColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountReportGroupId' in table 'AccountReportSummary' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountReportSummary.AccountReportGroupIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountReportId() As System.Guid
            Get
                Return CType(Me(Me.tableAccountReportSummary.AccountReportIdColumn),System.Guid)
            End Get
            Set
                Me(Me.tableAccountReportSummary.AccountReportIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportCalculationTypeId() As System.Guid
            Get
                Return CType(Me(Me.tableAccountReportSummary.SystemReportCalculationTypeIdColumn),System.Guid)
            End Get
            Set
                Me(Me.tableAccountReportSummary.SystemReportCalculationTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountReportColumnId() As System.Guid
            Get
                Return CType(Me(Me.tableAccountReportSummary.AccountReportColumnIdColumn),System.Guid)
            End Get
            Set
                Me(Me.tableAccountReportSummary.AccountReportColumnIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SummaryCaption() As String
            Get
                Return CType(Me(Me.tableAccountReportSummary.SummaryCaptionColumn),String)
            End Get
            Set
                Me(Me.tableAccountReportSummary.SummaryCaptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsShowGroupTotal() As Boolean
            Get
                Return CType(Me(Me.tableAccountReportSummary.IsShowGroupTotalColumn),Boolean)
            End Get
            Set
                Me(Me.tableAccountReportSummary.IsShowGroupTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsShowGrandTotal() As Boolean
            Get
                Return CType(Me(Me.tableAccountReportSummary.IsShowGrandTotalColumn),Boolean)
            End Get
            Set
                Me(Me.tableAccountReportSummary.IsShowGrandTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountReportRow() As AccountReportRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountReportSummary_AccountReport")),AccountReportRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountReportSummary_AccountReport"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountReportGroupIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountReportSummary.AccountReportGroupIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountReportGroupIdNull()
            Me(Me.tableAccountReportSummary.AccountReportGroupIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SystemReportTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableSystemReportType As SystemReportTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSystemReportType = CType(Me.Table,SystemReportTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportTypeId() As System.Guid
            Get
                Return CType(Me(Me.tableSystemReportType.SystemReportTypeIdColumn),System.Guid)
            End Get
            Set
                Me(Me.tableSystemReportType.SystemReportTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportType() As String
            Get
                Return CType(Me(Me.tableSystemReportType.SystemReportTypeColumn),String)
            End Get
            Set
                Me(Me.tableSystemReportType.SystemReportTypeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vueAccountReportRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountReport As vueAccountReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueAccountReport = CType(Me.Table,vueAccountReportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountReportCategory() As String
            Get
                Return CType(Me(Me.tablevueAccountReport.AccountReportCategoryColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReport.AccountReportCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountReportCategoryId() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReport.AccountReportCategoryIdColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountReportCategoryId' in table 'vueAccountReport' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReport.AccountReportCategoryIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReport.ReportNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportName' in table 'vueAccountReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReport.ReportNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReport.ReportDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportDescription' in table 'vueAccountReport' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReport.ReportDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportIconPath() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReport.ReportIconPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportIconPath' in table 'vueAccountReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReport.ReportIconPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReport.AccountIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountId' in table 'vueAccountReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReport.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportId() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReport.SystemReportIdColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemReportId' in table 'vueAccountReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReport.SystemReportIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsConsolidated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReport.IsConsolidatedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsConsolidated' in table 'vueAccountReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReport.IsConsolidatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportPageName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReport.ReportPageNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportPageName' in table 'vueAccountReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReport.ReportPageNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountReportId() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReport.AccountReportIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountReportId' in table 'vueAccountReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReport.AccountReportIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReport.ReportOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportOrder' in table 'vueAccountReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReport.ReportOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SequenceNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReport.SequenceNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SequenceNo' in table 'vueAccountReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReport.SequenceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountReportCategorySequence() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReport.AccountReportCategorySequenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountReportCategorySequence' in table 'vueAccountReport' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReport.AccountReportCategorySequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemFeatureId() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReport.SystemFeatureIdColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemFeatureId' in table 'vueAccountReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReport.SystemFeatureIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountReportCategoryIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountReport.AccountReportCategoryIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountReportCategoryIdNull()
            Me(Me.tablevueAccountReport.AccountReportCategoryIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReportNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountReport.ReportNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReportNameNull()
            Me(Me.tablevueAccountReport.ReportNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReportDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountReport.ReportDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReportDescriptionNull()
            Me(Me.tablevueAccountReport.ReportDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReportIconPathNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountReport.ReportIconPathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReportIconPathNull()
            Me(Me.tablevueAccountReport.ReportIconPathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountReport.AccountIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountIdNull()
            Me(Me.tablevueAccountReport.AccountIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSystemReportIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountReport.SystemReportIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSystemReportIdNull()
            Me(Me.tablevueAccountReport.SystemReportIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
