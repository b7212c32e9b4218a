Option Strict Off
Option Explicit On

Partial Public Class dsReportControl
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountReportColumnDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueAccountReportColumnRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountReportColumnRowDeleted As vueAccountReportColumnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvueAccountReportColumnRow(ByVal row As vueAccountReportColumnRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvueAccountReportColumnRow( _
                    ByVal AccountReportColumnId As System.Guid,  _
                    ByVal AccountReportId As System.Guid,  _
                    ByVal Caption As String,  _
                    ByVal SystemReportDataSourceFieldId As System.Guid,  _
                    ByVal ColumnOrder As Integer,  _
                    ByVal AccountReportCategoryId As System.Guid,  _
                    ByVal ReportName As String,  _
                    ByVal ReportDescription As String,  _
                    ByVal ReportIconPath As String,  _
                    ByVal AccountId As Integer,  _
                    ByVal SystemReportFieldType As String,  _
                    ByVal ReportDataSourceName As String,  _
                    ByVal ReportDatasource As String,  _
                    ByVal ReportDataSourceType As String,  _
                    ByVal SystemReportDataSourceField As String,  _
                    ByVal SystemReportDataSourceFieldWidth As Integer,  _
                    ByVal DefaultAvailable As Boolean,  _
                    ByVal CurrencyField As String,  _
                    ByVal Formula As String,  _
                    ByVal SystemReportDataSourceFieldColumnOrder As Integer,  _
                    ByVal SystemReportFieldTypeId As System.Guid,  _
                    ByVal SystemReportDataSourceFieldCaption As String,  _
                    ByVal SystemReportDataSourceId As System.Guid,  _
                    ByVal ColumnFormula As String) As vueAccountReportColumnRow
            Dim rowvueAccountReportColumnRow As vueAccountReportColumnRow = CType(Me.NewRow,vueAccountReportColumnRow)
            Dim columnValuesArray() As Object = New Object() {AccountReportColumnId, AccountReportId, Caption, SystemReportDataSourceFieldId, ColumnOrder, AccountReportCategoryId, ReportName, ReportDescription, ReportIconPath, AccountId, SystemReportFieldType, ReportDataSourceName, ReportDatasource, ReportDataSourceType, SystemReportDataSourceField, SystemReportDataSourceFieldWidth, DefaultAvailable, CurrencyField, Formula, SystemReportDataSourceFieldColumnOrder, SystemReportFieldTypeId, SystemReportDataSourceFieldCaption, SystemReportDataSourceId, ColumnFormula}
            rowvueAccountReportColumnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvueAccountReportColumnRow)
            Return rowvueAccountReportColumnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vueAccountReportColumnDataTable = CType(MyBase.Clone,vueAccountReportColumnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vueAccountReportColumnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAccountReportColumnId = MyBase.Columns("AccountReportColumnId")
            Me.columnAccountReportId = MyBase.Columns("AccountReportId")
            Me.columnCaption = MyBase.Columns("Caption")
            Me.columnSystemReportDataSourceFieldId = MyBase.Columns("SystemReportDataSourceFieldId")
            Me.columnColumnOrder = MyBase.Columns("ColumnOrder")
            Me.columnAccountReportCategoryId = MyBase.Columns("AccountReportCategoryId")
            Me.columnReportName = MyBase.Columns("ReportName")
            Me.columnReportDescription = MyBase.Columns("ReportDescription")
            Me.columnReportIconPath = MyBase.Columns("ReportIconPath")
            Me.columnAccountId = MyBase.Columns("AccountId")
            Me.columnSystemReportFieldType = MyBase.Columns("SystemReportFieldType")
            Me.columnReportDataSourceName = MyBase.Columns("ReportDataSourceName")
            Me.columnReportDatasource = MyBase.Columns("ReportDatasource")
            Me.columnReportDataSourceType = MyBase.Columns("ReportDataSourceType")
            Me.columnSystemReportDataSourceField = MyBase.Columns("SystemReportDataSourceField")
            Me.columnSystemReportDataSourceFieldWidth = MyBase.Columns("SystemReportDataSourceFieldWidth")
            Me.columnDefaultAvailable = MyBase.Columns("DefaultAvailable")
            Me.columnCurrencyField = MyBase.Columns("CurrencyField")
            Me.columnFormula = MyBase.Columns("Formula")
            Me.columnSystemReportDataSourceFieldColumnOrder = MyBase.Columns("SystemReportDataSourceFieldColumnOrder")
            Me.columnSystemReportFieldTypeId = MyBase.Columns("SystemReportFieldTypeId")
            Me.columnSystemReportDataSourceFieldCaption = MyBase.Columns("SystemReportDataSourceFieldCaption")
            Me.columnSystemReportDataSourceId = MyBase.Columns("SystemReportDataSourceId")
            Me.columnColumnFormula = MyBase.Columns("ColumnFormula")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAccountReportColumnId = New Global.System.Data.DataColumn("AccountReportColumnId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountReportColumnId)
            Me.columnAccountReportId = New Global.System.Data.DataColumn("AccountReportId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountReportId)
            Me.columnCaption = New Global.System.Data.DataColumn("Caption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaption)
            Me.columnSystemReportDataSourceFieldId = New Global.System.Data.DataColumn("SystemReportDataSourceFieldId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemReportDataSourceFieldId)
            Me.columnColumnOrder = New Global.System.Data.DataColumn("ColumnOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumnOrder)
            Me.columnAccountReportCategoryId = New Global.System.Data.DataColumn("AccountReportCategoryId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountReportCategoryId)
            Me.columnReportName = New Global.System.Data.DataColumn("ReportName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportName)
            Me.columnReportDescription = New Global.System.Data.DataColumn("ReportDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportDescription)
            Me.columnReportIconPath = New Global.System.Data.DataColumn("ReportIconPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportIconPath)
            Me.columnAccountId = New Global.System.Data.DataColumn("AccountId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountId)
            Me.columnSystemReportFieldType = New Global.System.Data.DataColumn("SystemReportFieldType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemReportFieldType)
            Me.columnReportDataSourceName = New Global.System.Data.DataColumn("ReportDataSourceName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportDataSourceName)
            Me.columnReportDatasource = New Global.System.Data.DataColumn("ReportDatasource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportDatasource)
            Me.columnReportDataSourceType = New Global.System.Data.DataColumn("ReportDataSourceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportDataSourceType)
            Me.columnSystemReportDataSourceField = New Global.System.Data.DataColumn("SystemReportDataSourceField", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemReportDataSourceField)
            Me.columnSystemReportDataSourceFieldWidth = New Global.System.Data.DataColumn("SystemReportDataSourceFieldWidth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemReportDataSourceFieldWidth)
            Me.columnDefaultAvailable = New Global.System.Data.DataColumn("DefaultAvailable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultAvailable)
            Me.columnCurrencyField = New Global.System.Data.DataColumn("CurrencyField", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyField)
            Me.columnFormula = New Global.System.Data.DataColumn("Formula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormula)
            Me.columnSystemReportDataSourceFieldColumnOrder = New Global.System.Data.DataColumn("SystemReportDataSourceFieldColumnOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemReportDataSourceFieldColumnOrder)
            Me.columnSystemReportFieldTypeId = New Global.System.Data.DataColumn("SystemReportFieldTypeId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemReportFieldTypeId)
            Me.columnSystemReportDataSourceFieldCaption = New Global.System.Data.DataColumn("SystemReportDataSourceFieldCaption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemReportDataSourceFieldCaption)
            Me.columnSystemReportDataSourceId = New Global.System.Data.DataColumn("SystemReportDataSourceId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemReportDataSourceId)
            Me.columnColumnFormula = New Global.System.Data.DataColumn("ColumnFormula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumnFormula)
            Me.columnAccountReportColumnId.AllowDBNull = false
            Me.columnAccountReportId.AllowDBNull = false
            Me.columnCaption.AllowDBNull = false
            Me.columnCaption.MaxLength = 100
            Me.columnColumnOrder.AllowDBNull = false
            Me.columnAccountReportCategoryId.AllowDBNull = false
            Me.columnReportName.AllowDBNull = false
            Me.columnReportName.MaxLength = 200
            Me.columnReportDescription.AllowDBNull = false
            Me.columnReportDescription.MaxLength = 4000
            Me.columnReportIconPath.MaxLength = 100
            Me.columnSystemReportFieldType.AllowDBNull = false
            Me.columnSystemReportFieldType.MaxLength = 100
            Me.columnReportDataSourceName.AllowDBNull = false
            Me.columnReportDataSourceName.MaxLength = 100
            Me.columnReportDatasource.AllowDBNull = false
            Me.columnReportDatasource.MaxLength = 100
            Me.columnReportDataSourceType.AllowDBNull = false
            Me.columnReportDataSourceType.MaxLength = 100
            Me.columnSystemReportDataSourceField.AllowDBNull = false
            Me.columnSystemReportDataSourceField.MaxLength = 100
            Me.columnSystemReportDataSourceFieldWidth.AllowDBNull = false
            Me.columnDefaultAvailable.AllowDBNull = false
            Me.columnCurrencyField.MaxLength = 100
            Me.columnFormula.MaxLength = 200
            Me.columnSystemReportDataSourceFieldColumnOrder.AllowDBNull = false
            Me.columnSystemReportFieldTypeId.AllowDBNull = false
            Me.columnSystemReportDataSourceFieldCaption.AllowDBNull = false
            Me.columnSystemReportDataSourceFieldCaption.MaxLength = 100
            Me.columnSystemReportDataSourceId.AllowDBNull = false
            Me.columnColumnFormula.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvueAccountReportColumnRow() As vueAccountReportColumnRow
            Return CType(Me.NewRow,vueAccountReportColumnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vueAccountReportColumnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vueAccountReportColumnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vueAccountReportColumnRowChangedEvent) Is Nothing) Then
                RaiseEvent vueAccountReportColumnRowChanged(Me, New vueAccountReportColumnRowChangeEvent(CType(e.Row,vueAccountReportColumnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vueAccountReportColumnRowChangingEvent) Is Nothing) Then
                RaiseEvent vueAccountReportColumnRowChanging(Me, New vueAccountReportColumnRowChangeEvent(CType(e.Row,vueAccountReportColumnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vueAccountReportColumnRowDeletedEvent) Is Nothing) Then
                RaiseEvent vueAccountReportColumnRowDeleted(Me, New vueAccountReportColumnRowChangeEvent(CType(e.Row,vueAccountReportColumnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vueAccountReportColumnRowDeletingEvent) Is Nothing) Then
                RaiseEvent vueAccountReportColumnRowDeleting(Me, New vueAccountReportColumnRowChangeEvent(CType(e.Row,vueAccountReportColumnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevueAccountReportColumnRow(ByVal row As vueAccountReportColumnRow)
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
            attribute2.FixedValue = "vueAccountReportColumnDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class vueAccountReportGroupDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueAccountReportGroupRow)
        
        Private columnAccountReportGroupId As Global.System.Data.DataColumn
        
        Private columnAccountReportId As Global.System.Data.DataColumn
        
        Private columnReportGroup As Global.System.Data.DataColumn
        
        Private columnReportGroupFieldLabel As Global.System.Data.DataColumn
        
        Private columnReportGroupFieldOrder As Global.System.Data.DataColumn
        
        Private columnSystemReportDataSourceFieldId As Global.System.Data.DataColumn
        
        Private columnSystemReportDataSourceId As Global.System.Data.DataColumn
        
        Private columnSystemReportDataSourceField As Global.System.Data.DataColumn
        
        Private columnSystemReportDataSourceFieldWidth As Global.System.Data.DataColumn
        
        Private columnDefaultAvailable As Global.System.Data.DataColumn
        
        Private columnCurrencyField As Global.System.Data.DataColumn
        
        Private columnFormula As Global.System.Data.DataColumn
        
        Private columnSystemReportDataSourceFieldColumnOrder As Global.System.Data.DataColumn
        
        Private columnSystemReportFieldTypeId As Global.System.Data.DataColumn
        
        Private columnSystemReportDataSourceFieldCaption As Global.System.Data.DataColumn
        
        Private columnReportDataSourceName As Global.System.Data.DataColumn
        
        Private columnReportDatasource As Global.System.Data.DataColumn
        
        Private columnReportDataSourceType As Global.System.Data.DataColumn
        
        Private columnSystemReportFieldType As Global.System.Data.DataColumn
        
        Private columnAccountReportCategoryId As Global.System.Data.DataColumn
        
        Private columnReportName As Global.System.Data.DataColumn
        
        Private columnReportDescription As Global.System.Data.DataColumn
        
        Private columnReportIconPath As Global.System.Data.DataColumn
        
        Private columnAccountId As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vueAccountReportGroup"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountReportGroupIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountReportGroupId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountReportIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountReportId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReportGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReportGroupFieldLabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportGroupFieldLabel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReportGroupFieldOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportGroupFieldOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemReportDataSourceFieldIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemReportDataSourceFieldId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemReportDataSourceIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemReportDataSourceId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemReportDataSourceFieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemReportDataSourceField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemReportDataSourceFieldWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemReportDataSourceFieldWidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefaultAvailableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultAvailable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CurrencyFieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FormulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormula
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemReportDataSourceFieldColumnOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemReportDataSourceFieldColumnOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemReportFieldTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemReportFieldTypeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemReportDataSourceFieldCaptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemReportDataSourceFieldCaption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReportDataSourceNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportDataSourceName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReportDatasourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportDatasource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReportDataSourceTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportDataSourceType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemReportFieldTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemReportFieldType
            End Get
        End Property
        
    End Class
    
End Class
