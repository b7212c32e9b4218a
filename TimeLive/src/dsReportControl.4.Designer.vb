Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsReportControl"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsReportControl
    Private tablevueAccountReportSummary As vueAccountReportSummaryDataTable

    Private tablevueAccountReportColumn As vueAccountReportColumnDataTable

    Private tablevueAccountReportGroup As vueAccountReportGroupDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("vueAccountReportSummary")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountReportSummaryDataTable(ds.Tables("vueAccountReportSummary")))
            End If
            If (Not (ds.Tables("vueAccountReportColumn")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountReportColumnDataTable(ds.Tables("vueAccountReportColumn")))
            End If
            If (Not (ds.Tables("vueAccountReportGroup")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountReportGroupDataTable(ds.Tables("vueAccountReportGroup")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountReportSummary() As vueAccountReportSummaryDataTable
        Get
            Return Me.tablevueAccountReportSummary
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountReportColumn() As vueAccountReportColumnDataTable
        Get
            Return Me.tablevueAccountReportColumn
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountReportGroup() As vueAccountReportGroupDataTable
        Get
            Return Me.tablevueAccountReportGroup
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsReportControl = CType(MyBase.Clone,dsReportControl)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablevueAccountReportSummary = CType(MyBase.Tables("vueAccountReportSummary"),vueAccountReportSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountReportSummary) Is Nothing) Then
                Me.tablevueAccountReportSummary.InitVars
            End If
        End If
        Me.tablevueAccountReportColumn = CType(MyBase.Tables("vueAccountReportColumn"),vueAccountReportColumnDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountReportColumn) Is Nothing) Then
                Me.tablevueAccountReportColumn.InitVars
            End If
        End If
        Me.tablevueAccountReportGroup = CType(MyBase.Tables("vueAccountReportGroup"),vueAccountReportGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountReportGroup) Is Nothing) Then
                Me.tablevueAccountReportGroup.InitVars
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsReportControl"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsReportControl.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablevueAccountReportSummary = New vueAccountReportSummaryDataTable()
        MyBase.Tables.Add(Me.tablevueAccountReportSummary)
        Me.tablevueAccountReportColumn = New vueAccountReportColumnDataTable()
        MyBase.Tables.Add(Me.tablevueAccountReportColumn)
        Me.tablevueAccountReportGroup = New vueAccountReportGroupDataTable()
        MyBase.Tables.Add(Me.tablevueAccountReportGroup)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub vueAccountReportSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As vueAccountReportSummaryRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub vueAccountReportColumnRowChangeEventHandler(ByVal sender As Object, ByVal e As vueAccountReportColumnRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub vueAccountReportGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As vueAccountReportGroupRowChangeEvent)

    <Global.System.Serializable()>  _
    Partial Public Class vueAccountReportSummaryDataTable
        Private columnAccountReportSummaryId As Global.System.Data.DataColumn

        Private columnAccountReportGroupId As Global.System.Data.DataColumn

        Private columnAccountReportId As Global.System.Data.DataColumn

        Private columnSystemReportCalculationTypeId As Global.System.Data.DataColumn

        Private columnAccountReportColumnId As Global.System.Data.DataColumn

        Private columnSummaryCaption As Global.System.Data.DataColumn

        Private columnIsShowGroupTotal As Global.System.Data.DataColumn

        Private columnIsShowGrandTotal As Global.System.Data.DataColumn

        Private columnCalculationType As Global.System.Data.DataColumn

        Private columnReportGroup As Global.System.Data.DataColumn

        Private columnReportGroupFieldLabel As Global.System.Data.DataColumn

        Private columnReportGroupFieldOrder As Global.System.Data.DataColumn

        Private columnCaption As Global.System.Data.DataColumn

        Private columnColumnOrder As Global.System.Data.DataColumn

        Private columnReportName As Global.System.Data.DataColumn

        Private columnReportDescription As Global.System.Data.DataColumn

        Private columnReportIconPath As Global.System.Data.DataColumn

        Private columnAccountId As Global.System.Data.DataColumn

        Private columnReportDataSourceName As Global.System.Data.DataColumn

        Private columnReportDatasource As Global.System.Data.DataColumn

        Private columnReportDataSourceType As Global.System.Data.DataColumn

        Private columnSystemReportDataSourceField As Global.System.Data.DataColumn

        Private columnSystemReportDataSourceFieldWidth As Global.System.Data.DataColumn

        Private columnDefaultAvailable As Global.System.Data.DataColumn

        Private columnCurrencyField As Global.System.Data.DataColumn

        Private columnFormula As Global.System.Data.DataColumn

        Private columnSystemReportDataSourceFieldColumnOrder As Global.System.Data.DataColumn

        Private columnSystemReportFieldTypeId As Global.System.Data.DataColumn

        Private columnSystemReportDataSourceFieldCaption As Global.System.Data.DataColumn

        Private columnSystemReportFieldType As Global.System.Data.DataColumn

        Private columnShowCurrencyCodeInSummary As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vueAccountReportSummary"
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
        Public ReadOnly Property AccountReportSummaryIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountReportSummaryId
            End Get
        End Property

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
        Public ReadOnly Property SystemReportCalculationTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemReportCalculationTypeId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountReportColumnIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountReportColumnId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SummaryCaptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummaryCaption
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsShowGroupTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsShowGroupTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsShowGrandTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsShowGrandTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CalculationTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalculationType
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
        Public ReadOnly Property CaptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaption
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColumnOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumnOrder
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReportNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReportDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReportIconPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportIconPath
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountId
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
        Public ReadOnly Property SystemReportFieldTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemReportFieldType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowCurrencyCodeInSummaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowCurrencyCodeInSummary
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As vueAccountReportSummaryRow
            Get
                Return CType(Me.Rows(index),vueAccountReportSummaryRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountReportSummaryRowChanging As vueAccountReportSummaryRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountReportSummaryRowChanged As vueAccountReportSummaryRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountReportSummaryRowDeleted As vueAccountReportSummaryRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvueAccountReportSummaryRow(ByVal row As vueAccountReportSummaryRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vueAccountReportSummaryDataTable = CType(MyBase.Clone,vueAccountReportSummaryDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vueAccountReportSummaryDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAccountReportSummaryId = MyBase.Columns("AccountReportSummaryId")
            Me.columnAccountReportGroupId = MyBase.Columns("AccountReportGroupId")
            Me.columnAccountReportId = MyBase.Columns("AccountReportId")
            Me.columnSystemReportCalculationTypeId = MyBase.Columns("SystemReportCalculationTypeId")
            Me.columnAccountReportColumnId = MyBase.Columns("AccountReportColumnId")
            Me.columnSummaryCaption = MyBase.Columns("SummaryCaption")
            Me.columnIsShowGroupTotal = MyBase.Columns("IsShowGroupTotal")
            Me.columnIsShowGrandTotal = MyBase.Columns("IsShowGrandTotal")
            Me.columnCalculationType = MyBase.Columns("CalculationType")
            Me.columnReportGroup = MyBase.Columns("ReportGroup")
            Me.columnReportGroupFieldLabel = MyBase.Columns("ReportGroupFieldLabel")
            Me.columnReportGroupFieldOrder = MyBase.Columns("ReportGroupFieldOrder")
            Me.columnCaption = MyBase.Columns("Caption")
            Me.columnColumnOrder = MyBase.Columns("ColumnOrder")
            Me.columnReportName = MyBase.Columns("ReportName")
            Me.columnReportDescription = MyBase.Columns("ReportDescription")
            Me.columnReportIconPath = MyBase.Columns("ReportIconPath")
            Me.columnAccountId = MyBase.Columns("AccountId")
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
            Me.columnSystemReportFieldType = MyBase.Columns("SystemReportFieldType")
            Me.columnShowCurrencyCodeInSummary = MyBase.Columns("ShowCurrencyCodeInSummary")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAccountReportSummaryId = New Global.System.Data.DataColumn("AccountReportSummaryId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountReportSummaryId)
            Me.columnAccountReportGroupId = New Global.System.Data.DataColumn("AccountReportGroupId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountReportGroupId)
            Me.columnAccountReportId = New Global.System.Data.DataColumn("AccountReportId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountReportId)
            Me.columnSystemReportCalculationTypeId = New Global.System.Data.DataColumn("SystemReportCalculationTypeId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemReportCalculationTypeId)
            Me.columnAccountReportColumnId = New Global.System.Data.DataColumn("AccountReportColumnId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountReportColumnId)
            Me.columnSummaryCaption = New Global.System.Data.DataColumn("SummaryCaption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummaryCaption)
            Me.columnIsShowGroupTotal = New Global.System.Data.DataColumn("IsShowGroupTotal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsShowGroupTotal)
            Me.columnIsShowGrandTotal = New Global.System.Data.DataColumn("IsShowGrandTotal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsShowGrandTotal)
            Me.columnCalculationType = New Global.System.Data.DataColumn("CalculationType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalculationType)
            Me.columnReportGroup = New Global.System.Data.DataColumn("ReportGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportGroup)
            Me.columnReportGroupFieldLabel = New Global.System.Data.DataColumn("ReportGroupFieldLabel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportGroupFieldLabel)
            Me.columnReportGroupFieldOrder = New Global.System.Data.DataColumn("ReportGroupFieldOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportGroupFieldOrder)
            Me.columnCaption = New Global.System.Data.DataColumn("Caption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaption)
            Me.columnColumnOrder = New Global.System.Data.DataColumn("ColumnOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumnOrder)
            Me.columnReportName = New Global.System.Data.DataColumn("ReportName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportName)
            Me.columnReportDescription = New Global.System.Data.DataColumn("ReportDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportDescription)
            Me.columnReportIconPath = New Global.System.Data.DataColumn("ReportIconPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportIconPath)
            Me.columnAccountId = New Global.System.Data.DataColumn("AccountId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountId)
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
            Me.columnSystemReportFieldType = New Global.System.Data.DataColumn("SystemReportFieldType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemReportFieldType)
            Me.columnShowCurrencyCodeInSummary = New Global.System.Data.DataColumn("ShowCurrencyCodeInSummary", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowCurrencyCodeInSummary)
            Me.columnAccountReportSummaryId.AllowDBNull = false
            Me.columnAccountReportId.AllowDBNull = false
            Me.columnSystemReportCalculationTypeId.AllowDBNull = false
            Me.columnAccountReportColumnId.AllowDBNull = false
            Me.columnSummaryCaption.AllowDBNull = false
            Me.columnIsShowGroupTotal.AllowDBNull = false
            Me.columnIsShowGrandTotal.AllowDBNull = false
            Me.columnCaption.AllowDBNull = false
            Me.columnColumnOrder.AllowDBNull = false
            Me.columnReportName.AllowDBNull = false
            Me.columnReportDescription.AllowDBNull = false
            Me.columnReportDataSourceName.AllowDBNull = false
            Me.columnReportDatasource.AllowDBNull = false
            Me.columnReportDataSourceType.AllowDBNull = false
            Me.columnSystemReportDataSourceField.AllowDBNull = false
            Me.columnSystemReportDataSourceFieldWidth.AllowDBNull = false
            Me.columnDefaultAvailable.AllowDBNull = false
            Me.columnSystemReportDataSourceFieldColumnOrder.AllowDBNull = false
            Me.columnSystemReportFieldTypeId.AllowDBNull = false
            Me.columnSystemReportDataSourceFieldCaption.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvueAccountReportSummaryRow() As vueAccountReportSummaryRow
            Return CType(Me.NewRow,vueAccountReportSummaryRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vueAccountReportSummaryRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vueAccountReportSummaryRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vueAccountReportSummaryRowChanged(Me, New vueAccountReportSummaryRowChangeEvent(CType(e.Row,vueAccountReportSummaryRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vueAccountReportSummaryRowChanging(Me, New vueAccountReportSummaryRowChangeEvent(CType(e.Row,vueAccountReportSummaryRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vueAccountReportSummaryRowDeleted(Me, New vueAccountReportSummaryRowChangeEvent(CType(e.Row,vueAccountReportSummaryRow), e.Action))
        End Sub
    End Class

    Partial Public Class vueAccountReportSummaryRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemReportFieldType() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReportSummary.SystemReportFieldTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemReportFieldType' in table 'vueAccountReportSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.SystemReportFieldTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowCurrencyCodeInSummary() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountReportSummary.ShowCurrencyCodeInSummaryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowCurrencyCodeInSummary' in table 'vueAccountReportSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountReportSummary.ShowCurrencyCodeInSummaryColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class vueAccountReportSummaryRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vueAccountReportSummaryRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As vueAccountReportSummaryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As vueAccountReportSummaryRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class vueAccountReportColumnDataTable
        Private columnAccountReportColumnId As Global.System.Data.DataColumn

        Private columnAccountReportId As Global.System.Data.DataColumn

        Private columnCaption As Global.System.Data.DataColumn

        Private columnSystemReportDataSourceFieldId As Global.System.Data.DataColumn

        Private columnColumnOrder As Global.System.Data.DataColumn

        Private columnAccountReportCategoryId As Global.System.Data.DataColumn

        Private columnReportName As Global.System.Data.DataColumn

        Private columnReportDescription As Global.System.Data.DataColumn

        Private columnReportIconPath As Global.System.Data.DataColumn

        Private columnAccountId As Global.System.Data.DataColumn

        Private columnSystemReportFieldType As Global.System.Data.DataColumn

        Private columnReportDataSourceName As Global.System.Data.DataColumn

        Private columnReportDatasource As Global.System.Data.DataColumn

        Private columnReportDataSourceType As Global.System.Data.DataColumn

        Private columnSystemReportDataSourceField As Global.System.Data.DataColumn

        Private columnSystemReportDataSourceFieldWidth As Global.System.Data.DataColumn

        Private columnDefaultAvailable As Global.System.Data.DataColumn

        Private columnCurrencyField As Global.System.Data.DataColumn

        Private columnFormula As Global.System.Data.DataColumn

        Private columnSystemReportDataSourceFieldColumnOrder As Global.System.Data.DataColumn

        Private columnSystemReportFieldTypeId As Global.System.Data.DataColumn

        Private columnSystemReportDataSourceFieldCaption As Global.System.Data.DataColumn

        Private columnSystemReportDataSourceId As Global.System.Data.DataColumn

        Private columnColumnFormula As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vueAccountReportColumn"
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
        Public ReadOnly Property AccountReportColumnIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountReportColumnId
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
        Public ReadOnly Property CaptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaption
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
        Public ReadOnly Property ColumnOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumnOrder
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountReportCategoryIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountReportCategoryId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReportNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReportDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReportIconPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportIconPath
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemReportFieldTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemReportFieldType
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
        Public ReadOnly Property SystemReportDataSourceIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemReportDataSourceId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColumnFormulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumnFormula
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As vueAccountReportColumnRow
            Get
                Return CType(Me.Rows(index),vueAccountReportColumnRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountReportColumnRowChanging As vueAccountReportColumnRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountReportColumnRowChanged As vueAccountReportColumnRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountReportColumnRowDeleting As vueAccountReportColumnRowChangeEventHandler
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class vueAccountReportColumnRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vueAccountReportColumnRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As vueAccountReportColumnRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As vueAccountReportColumnRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class vueAccountReportGroupDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountReportCategoryIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountReportCategoryId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReportNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReportDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReportIconPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportIconPath
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As vueAccountReportGroupRow
            Get
                Return CType(Me.Rows(index),vueAccountReportGroupRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountReportGroupRowChanging As vueAccountReportGroupRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountReportGroupRowChanged As vueAccountReportGroupRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountReportGroupRowDeleting As vueAccountReportGroupRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountReportGroupRowDeleted As vueAccountReportGroupRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvueAccountReportGroupRow(ByVal row As vueAccountReportGroupRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vueAccountReportGroupDataTable = CType(MyBase.Clone,vueAccountReportGroupDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vueAccountReportGroupDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAccountReportGroupId = MyBase.Columns("AccountReportGroupId")
            Me.columnAccountReportId = MyBase.Columns("AccountReportId")
            Me.columnReportGroup = MyBase.Columns("ReportGroup")
            Me.columnReportGroupFieldLabel = MyBase.Columns("ReportGroupFieldLabel")
            Me.columnReportGroupFieldOrder = MyBase.Columns("ReportGroupFieldOrder")
            Me.columnSystemReportDataSourceFieldId = MyBase.Columns("SystemReportDataSourceFieldId")
            Me.columnSystemReportDataSourceId = MyBase.Columns("SystemReportDataSourceId")
            Me.columnSystemReportDataSourceField = MyBase.Columns("SystemReportDataSourceField")
            Me.columnSystemReportDataSourceFieldWidth = MyBase.Columns("SystemReportDataSourceFieldWidth")
            Me.columnDefaultAvailable = MyBase.Columns("DefaultAvailable")
            Me.columnCurrencyField = MyBase.Columns("CurrencyField")
            Me.columnFormula = MyBase.Columns("Formula")
            Me.columnSystemReportDataSourceFieldColumnOrder = MyBase.Columns("SystemReportDataSourceFieldColumnOrder")
            Me.columnSystemReportFieldTypeId = MyBase.Columns("SystemReportFieldTypeId")
            Me.columnSystemReportDataSourceFieldCaption = MyBase.Columns("SystemReportDataSourceFieldCaption")
            Me.columnReportDataSourceName = MyBase.Columns("ReportDataSourceName")
            Me.columnReportDatasource = MyBase.Columns("ReportDatasource")
            Me.columnReportDataSourceType = MyBase.Columns("ReportDataSourceType")
            Me.columnSystemReportFieldType = MyBase.Columns("SystemReportFieldType")
            Me.columnAccountReportCategoryId = MyBase.Columns("AccountReportCategoryId")
            Me.columnReportName = MyBase.Columns("ReportName")
            Me.columnReportDescription = MyBase.Columns("ReportDescription")
            Me.columnReportIconPath = MyBase.Columns("ReportIconPath")
            Me.columnAccountId = MyBase.Columns("AccountId")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAccountReportGroupId = New Global.System.Data.DataColumn("AccountReportGroupId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountReportGroupId)
            Me.columnAccountReportId = New Global.System.Data.DataColumn("AccountReportId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountReportId)
            Me.columnReportGroup = New Global.System.Data.DataColumn("ReportGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportGroup)
            Me.columnReportGroupFieldLabel = New Global.System.Data.DataColumn("ReportGroupFieldLabel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportGroupFieldLabel)
            Me.columnReportGroupFieldOrder = New Global.System.Data.DataColumn("ReportGroupFieldOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportGroupFieldOrder)
            Me.columnSystemReportDataSourceFieldId = New Global.System.Data.DataColumn("SystemReportDataSourceFieldId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemReportDataSourceFieldId)
            Me.columnSystemReportDataSourceId = New Global.System.Data.DataColumn("SystemReportDataSourceId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemReportDataSourceId)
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
            Me.columnReportDataSourceName = New Global.System.Data.DataColumn("ReportDataSourceName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportDataSourceName)
            Me.columnReportDatasource = New Global.System.Data.DataColumn("ReportDatasource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportDatasource)
            Me.columnReportDataSourceType = New Global.System.Data.DataColumn("ReportDataSourceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportDataSourceType)
            Me.columnSystemReportFieldType = New Global.System.Data.DataColumn("SystemReportFieldType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemReportFieldType)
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
            Me.columnAccountReportGroupId.AllowDBNull = false
            Me.columnAccountReportId.AllowDBNull = false
            Me.columnReportGroup.AllowDBNull = false
            Me.columnReportGroupFieldLabel.AllowDBNull = false
            Me.columnReportGroupFieldOrder.AllowDBNull = false
            Me.columnSystemReportDataSourceFieldId.AllowDBNull = false
            Me.columnSystemReportDataSourceId.AllowDBNull = false
            Me.columnSystemReportDataSourceField.AllowDBNull = false
            Me.columnSystemReportDataSourceFieldWidth.AllowDBNull = false
            Me.columnDefaultAvailable.AllowDBNull = false
            Me.columnSystemReportDataSourceFieldColumnOrder.AllowDBNull = false
            Me.columnSystemReportFieldTypeId.AllowDBNull = false
            Me.columnSystemReportDataSourceFieldCaption.AllowDBNull = false
            Me.columnReportDataSourceName.AllowDBNull = false
            Me.columnReportDatasource.AllowDBNull = false
            Me.columnReportDataSourceType.AllowDBNull = false
            Me.columnSystemReportFieldType.AllowDBNull = false
            Me.columnAccountReportCategoryId.AllowDBNull = false
            Me.columnReportName.AllowDBNull = false
            Me.columnReportDescription.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvueAccountReportGroupRow() As vueAccountReportGroupRow
            Return CType(Me.NewRow,vueAccountReportGroupRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vueAccountReportGroupRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vueAccountReportGroupRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vueAccountReportGroupRowChanged(Me, New vueAccountReportGroupRowChangeEvent(CType(e.Row,vueAccountReportGroupRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vueAccountReportGroupRowChanging(Me, New vueAccountReportGroupRowChangeEvent(CType(e.Row,vueAccountReportGroupRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vueAccountReportGroupRowDeleted(Me, New vueAccountReportGroupRowChangeEvent(CType(e.Row,vueAccountReportGroupRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vueAccountReportGroupRowDeleting(Me, New vueAccountReportGroupRowChangeEvent(CType(e.Row,vueAccountReportGroupRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevueAccountReportGroupRow(ByVal row As vueAccountReportGroupRow)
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
            attribute2.FixedValue = "vueAccountReportGroupDataTable"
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
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class vueAccountReportGroupRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vueAccountReportGroupRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As vueAccountReportGroupRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As vueAccountReportGroupRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
