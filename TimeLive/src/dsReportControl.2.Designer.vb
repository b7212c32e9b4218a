Option Strict Off
Option Explicit On

Partial Public Class dsReportControl
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountReportSummaryDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueAccountReportSummaryRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountReportSummaryRowDeleting As vueAccountReportSummaryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vueAccountReportSummaryRowDeletingEvent) Is Nothing) Then
                RaiseEvent vueAccountReportSummaryRowDeleting(Me, New vueAccountReportSummaryRowChangeEvent(CType(e.Row,vueAccountReportSummaryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevueAccountReportSummaryRow(ByVal row As vueAccountReportSummaryRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsReportControl = New dsReportControl()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "vueAccountReportSummaryDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vueAccountReportColumnRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountReportColumn As vueAccountReportColumnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueAccountReportColumn = CType(Me.Table,vueAccountReportColumnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountReportColumnId() As Global.System.Guid
            Get
                Return CType(Me(Me.tablevueAccountReportColumn.AccountReportColumnIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.AccountReportColumnIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountReportId() As Global.System.Guid
            Get
                Return CType(Me(Me.tablevueAccountReportColumn.AccountReportIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.AccountReportIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Caption() As String
            Get
                Return CType(Me(Me.tablevueAccountReportColumn.CaptionColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.CaptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportDataSourceFieldId() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReportColumn.SystemReportDataSourceFieldIdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemReportDataSourceFieldId' in table 'vueAccountReportColumn"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.SystemReportDataSourceFieldIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ColumnOrder() As Integer
            Get
                Return CType(Me(Me.tablevueAccountReportColumn.ColumnOrderColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.ColumnOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountReportCategoryId() As Global.System.Guid
            Get
                Return CType(Me(Me.tablevueAccountReportColumn.AccountReportCategoryIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.AccountReportCategoryIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportName() As String
            Get
                Return CType(Me(Me.tablevueAccountReportColumn.ReportNameColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.ReportNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportDescription() As String
            Get
                Return CType(Me(Me.tablevueAccountReportColumn.ReportDescriptionColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.ReportDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportIconPath() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReportColumn.ReportIconPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportIconPath' in table 'vueAccountReportColumn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.ReportIconPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReportColumn.AccountIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountId' in table 'vueAccountReportColumn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportFieldType() As String
            Get
                Return CType(Me(Me.tablevueAccountReportColumn.SystemReportFieldTypeColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.SystemReportFieldTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportDataSourceName() As String
            Get
                Return CType(Me(Me.tablevueAccountReportColumn.ReportDataSourceNameColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.ReportDataSourceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportDatasource() As String
            Get
                Return CType(Me(Me.tablevueAccountReportColumn.ReportDatasourceColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.ReportDatasourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportDataSourceType() As String
            Get
                Return CType(Me(Me.tablevueAccountReportColumn.ReportDataSourceTypeColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.ReportDataSourceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportDataSourceField() As String
            Get
                Return CType(Me(Me.tablevueAccountReportColumn.SystemReportDataSourceFieldColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.SystemReportDataSourceFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportDataSourceFieldWidth() As Integer
            Get
                Return CType(Me(Me.tablevueAccountReportColumn.SystemReportDataSourceFieldWidthColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.SystemReportDataSourceFieldWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultAvailable() As Boolean
            Get
                Return CType(Me(Me.tablevueAccountReportColumn.DefaultAvailableColumn),Boolean)
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.DefaultAvailableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrencyField() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReportColumn.CurrencyFieldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyField' in table 'vueAccountReportColumn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.CurrencyFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Formula() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReportColumn.FormulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Formula' in table 'vueAccountReportColumn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.FormulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportDataSourceFieldColumnOrder() As Integer
            Get
                Return CType(Me(Me.tablevueAccountReportColumn.SystemReportDataSourceFieldColumnOrderColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.SystemReportDataSourceFieldColumnOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportFieldTypeId() As Global.System.Guid
            Get
                Return CType(Me(Me.tablevueAccountReportColumn.SystemReportFieldTypeIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.SystemReportFieldTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportDataSourceFieldCaption() As String
            Get
                Return CType(Me(Me.tablevueAccountReportColumn.SystemReportDataSourceFieldCaptionColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.SystemReportDataSourceFieldCaptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportDataSourceId() As Global.System.Guid
            Get
                Return CType(Me(Me.tablevueAccountReportColumn.SystemReportDataSourceIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.SystemReportDataSourceIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ColumnFormula() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReportColumn.ColumnFormulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColumnFormula' in table 'vueAccountReportColumn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReportColumn.ColumnFormulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSystemReportDataSourceFieldIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountReportColumn.SystemReportDataSourceFieldIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSystemReportDataSourceFieldIdNull()
            Me(Me.tablevueAccountReportColumn.SystemReportDataSourceFieldIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReportIconPathNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountReportColumn.ReportIconPathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReportIconPathNull()
            Me(Me.tablevueAccountReportColumn.ReportIconPathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountReportColumn.AccountIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountIdNull()
            Me(Me.tablevueAccountReportColumn.AccountIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCurrencyFieldNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountReportColumn.CurrencyFieldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCurrencyFieldNull()
            Me(Me.tablevueAccountReportColumn.CurrencyFieldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFormulaNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountReportColumn.FormulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFormulaNull()
            Me(Me.tablevueAccountReportColumn.FormulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsColumnFormulaNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountReportColumn.ColumnFormulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetColumnFormulaNull()
            Me(Me.tablevueAccountReportColumn.ColumnFormulaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vueAccountReportGroupRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountReportGroup As vueAccountReportGroupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueAccountReportGroup = CType(Me.Table,vueAccountReportGroupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountReportGroupId() As Global.System.Guid
            Get
                Return CType(Me(Me.tablevueAccountReportGroup.AccountReportGroupIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.AccountReportGroupIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountReportId() As Global.System.Guid
            Get
                Return CType(Me(Me.tablevueAccountReportGroup.AccountReportIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.AccountReportIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportGroup() As String
            Get
                Return CType(Me(Me.tablevueAccountReportGroup.ReportGroupColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.ReportGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportGroupFieldLabel() As String
            Get
                Return CType(Me(Me.tablevueAccountReportGroup.ReportGroupFieldLabelColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.ReportGroupFieldLabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportGroupFieldOrder() As Integer
            Get
                Return CType(Me(Me.tablevueAccountReportGroup.ReportGroupFieldOrderColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.ReportGroupFieldOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportDataSourceFieldId() As Global.System.Guid
            Get
                Return CType(Me(Me.tablevueAccountReportGroup.SystemReportDataSourceFieldIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.SystemReportDataSourceFieldIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportDataSourceId() As Global.System.Guid
            Get
                Return CType(Me(Me.tablevueAccountReportGroup.SystemReportDataSourceIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.SystemReportDataSourceIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportDataSourceField() As String
            Get
                Return CType(Me(Me.tablevueAccountReportGroup.SystemReportDataSourceFieldColumn),String)
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.SystemReportDataSourceFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportDataSourceFieldWidth() As Integer
            Get
                Return CType(Me(Me.tablevueAccountReportGroup.SystemReportDataSourceFieldWidthColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.SystemReportDataSourceFieldWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultAvailable() As Boolean
            Get
                Return CType(Me(Me.tablevueAccountReportGroup.DefaultAvailableColumn),Boolean)
            End Get
            Set
                Me(Me.tablevueAccountReportGroup.DefaultAvailableColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
