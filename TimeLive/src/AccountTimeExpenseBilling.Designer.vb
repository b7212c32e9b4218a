Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AccountTimeExpenseBilling"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AccountTimeExpenseBilling
    Inherits Global.System.Data.DataSet
    
    Private tableAccountTimeExpenseBilling As AccountTimeExpenseBillingDataTable
    
    Private tablevueAccountTimeExpenseBilling As vueAccountTimeExpenseBillingDataTable
    
    Private tablevueAccountTimeExpenseBillingTimesheet As vueAccountTimeExpenseBillingTimesheetDataTable
    
    Private tableAccountTimeExpenseBillingTimesheet As AccountTimeExpenseBillingTimesheetDataTable
    
    Private tablevueAccountTimeExpenseBillingExpense As vueAccountTimeExpenseBillingExpenseDataTable
    
    Private tableAccountTimeExpenseBillingExpense As AccountTimeExpenseBillingExpenseDataTable
    
    Private tablevueTimeBillingWorksheet As vueTimeBillingWorksheetDataTable
    
    Private tablevueExpenseBillingWorksheet As vueExpenseBillingWorksheetDataTable
    
    Private tableDataTable1 As DataTable1DataTable
    
    Private tableViewAccountTimeExpenseBillingTimesheetforEdit As ViewAccountTimeExpenseBillingTimesheetforEditDataTable
    
    Private tablevueAccountTimeExpenseBillingExpenseForEdit As vueAccountTimeExpenseBillingExpenseForEditDataTable
    
    Private tableAccountEmployeeTimeEntryForParentView As AccountEmployeeTimeEntryForParentViewDataTable
    
    Private relationFK_AccountTimeExpenseBillingTimesheet_AccountTimeExpenseBilling As Global.System.Data.DataRelation
    
    Private relationFK_AccountTimeExpenseBillingExpense_AccountTimeExpenseBilling As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("AccountTimeExpenseBilling")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTimeExpenseBillingDataTable(ds.Tables("AccountTimeExpenseBilling")))
            End If
            If (Not (ds.Tables("vueAccountTimeExpenseBilling")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountTimeExpenseBillingDataTable(ds.Tables("vueAccountTimeExpenseBilling")))
            End If
            If (Not (ds.Tables("vueAccountTimeExpenseBillingTimesheet")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountTimeExpenseBillingTimesheetDataTable(ds.Tables("vueAccountTimeExpenseBillingTimesheet")))
            End If
            If (Not (ds.Tables("AccountTimeExpenseBillingTimesheet")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTimeExpenseBillingTimesheetDataTable(ds.Tables("AccountTimeExpenseBillingTimesheet")))
            End If
            If (Not (ds.Tables("vueAccountTimeExpenseBillingExpense")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountTimeExpenseBillingExpenseDataTable(ds.Tables("vueAccountTimeExpenseBillingExpense")))
            End If
            If (Not (ds.Tables("AccountTimeExpenseBillingExpense")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTimeExpenseBillingExpenseDataTable(ds.Tables("AccountTimeExpenseBillingExpense")))
            End If
            If (Not (ds.Tables("vueTimeBillingWorksheet")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimeBillingWorksheetDataTable(ds.Tables("vueTimeBillingWorksheet")))
            End If
            If (Not (ds.Tables("vueExpenseBillingWorksheet")) Is Nothing) Then
                MyBase.Tables.Add(New vueExpenseBillingWorksheetDataTable(ds.Tables("vueExpenseBillingWorksheet")))
            End If
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            If (Not (ds.Tables("ViewAccountTimeExpenseBillingTimesheetforEdit")) Is Nothing) Then
                MyBase.Tables.Add(New ViewAccountTimeExpenseBillingTimesheetforEditDataTable(ds.Tables("ViewAccountTimeExpenseBillingTimesheetforEdit")))
            End If
            If (Not (ds.Tables("vueAccountTimeExpenseBillingExpenseForEdit")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountTimeExpenseBillingExpenseForEditDataTable(ds.Tables("vueAccountTimeExpenseBillingExpenseForEdit")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeEntryForParentView")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeEntryForParentViewDataTable(ds.Tables("AccountEmployeeTimeEntryForParentView")))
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
    Public ReadOnly Property _AccountTimeExpenseBilling() As AccountTimeExpenseBillingDataTable
        Get
            Return Me.tableAccountTimeExpenseBilling
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountTimeExpenseBilling() As vueAccountTimeExpenseBillingDataTable
        Get
            Return Me.tablevueAccountTimeExpenseBilling
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountTimeExpenseBillingTimesheet() As vueAccountTimeExpenseBillingTimesheetDataTable
        Get
            Return Me.tablevueAccountTimeExpenseBillingTimesheet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountTimeExpenseBillingTimesheet() As AccountTimeExpenseBillingTimesheetDataTable
        Get
            Return Me.tableAccountTimeExpenseBillingTimesheet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountTimeExpenseBillingExpense() As vueAccountTimeExpenseBillingExpenseDataTable
        Get
            Return Me.tablevueAccountTimeExpenseBillingExpense
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountTimeExpenseBillingExpense() As AccountTimeExpenseBillingExpenseDataTable
        Get
            Return Me.tableAccountTimeExpenseBillingExpense
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueTimeBillingWorksheet() As vueTimeBillingWorksheetDataTable
        Get
            Return Me.tablevueTimeBillingWorksheet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueExpenseBillingWorksheet() As vueExpenseBillingWorksheetDataTable
        Get
            Return Me.tablevueExpenseBillingWorksheet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTable1() As DataTable1DataTable
        Get
            Return Me.tableDataTable1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ViewAccountTimeExpenseBillingTimesheetforEdit() As ViewAccountTimeExpenseBillingTimesheetforEditDataTable
        Get
            Return Me.tableViewAccountTimeExpenseBillingTimesheetforEdit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountTimeExpenseBillingExpenseForEdit() As vueAccountTimeExpenseBillingExpenseForEditDataTable
        Get
            Return Me.tablevueAccountTimeExpenseBillingExpenseForEdit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountEmployeeTimeEntryForParentView() As AccountEmployeeTimeEntryForParentViewDataTable
        Get
            Return Me.tableAccountEmployeeTimeEntryForParentView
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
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
        Dim cln As AccountTimeExpenseBilling = CType(MyBase.Clone,AccountTimeExpenseBilling)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AccountTimeExpenseBilling")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTimeExpenseBillingDataTable(ds.Tables("AccountTimeExpenseBilling")))
            End If
            If (Not (ds.Tables("vueAccountTimeExpenseBilling")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountTimeExpenseBillingDataTable(ds.Tables("vueAccountTimeExpenseBilling")))
            End If
            If (Not (ds.Tables("vueAccountTimeExpenseBillingTimesheet")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountTimeExpenseBillingTimesheetDataTable(ds.Tables("vueAccountTimeExpenseBillingTimesheet")))
            End If
            If (Not (ds.Tables("AccountTimeExpenseBillingTimesheet")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTimeExpenseBillingTimesheetDataTable(ds.Tables("AccountTimeExpenseBillingTimesheet")))
            End If
            If (Not (ds.Tables("vueAccountTimeExpenseBillingExpense")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountTimeExpenseBillingExpenseDataTable(ds.Tables("vueAccountTimeExpenseBillingExpense")))
            End If
            If (Not (ds.Tables("AccountTimeExpenseBillingExpense")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTimeExpenseBillingExpenseDataTable(ds.Tables("AccountTimeExpenseBillingExpense")))
            End If
            If (Not (ds.Tables("vueTimeBillingWorksheet")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimeBillingWorksheetDataTable(ds.Tables("vueTimeBillingWorksheet")))
            End If
            If (Not (ds.Tables("vueExpenseBillingWorksheet")) Is Nothing) Then
                MyBase.Tables.Add(New vueExpenseBillingWorksheetDataTable(ds.Tables("vueExpenseBillingWorksheet")))
            End If
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            If (Not (ds.Tables("ViewAccountTimeExpenseBillingTimesheetforEdit")) Is Nothing) Then
                MyBase.Tables.Add(New ViewAccountTimeExpenseBillingTimesheetforEditDataTable(ds.Tables("ViewAccountTimeExpenseBillingTimesheetforEdit")))
            End If
            If (Not (ds.Tables("vueAccountTimeExpenseBillingExpenseForEdit")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountTimeExpenseBillingExpenseForEditDataTable(ds.Tables("vueAccountTimeExpenseBillingExpenseForEdit")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeEntryForParentView")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeEntryForParentViewDataTable(ds.Tables("AccountEmployeeTimeEntryForParentView")))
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAccountTimeExpenseBilling = CType(MyBase.Tables("AccountTimeExpenseBilling"),AccountTimeExpenseBillingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountTimeExpenseBilling) Is Nothing) Then
                Me.tableAccountTimeExpenseBilling.InitVars
            End If
        End If
        Me.tablevueAccountTimeExpenseBilling = CType(MyBase.Tables("vueAccountTimeExpenseBilling"),vueAccountTimeExpenseBillingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountTimeExpenseBilling) Is Nothing) Then
                Me.tablevueAccountTimeExpenseBilling.InitVars
            End If
        End If
        Me.tablevueAccountTimeExpenseBillingTimesheet = CType(MyBase.Tables("vueAccountTimeExpenseBillingTimesheet"),vueAccountTimeExpenseBillingTimesheetDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountTimeExpenseBillingTimesheet) Is Nothing) Then
                Me.tablevueAccountTimeExpenseBillingTimesheet.InitVars
            End If
        End If
        Me.tableAccountTimeExpenseBillingTimesheet = CType(MyBase.Tables("AccountTimeExpenseBillingTimesheet"),AccountTimeExpenseBillingTimesheetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountTimeExpenseBillingTimesheet) Is Nothing) Then
                Me.tableAccountTimeExpenseBillingTimesheet.InitVars
            End If
        End If
        Me.tablevueAccountTimeExpenseBillingExpense = CType(MyBase.Tables("vueAccountTimeExpenseBillingExpense"),vueAccountTimeExpenseBillingExpenseDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountTimeExpenseBillingExpense) Is Nothing) Then
                Me.tablevueAccountTimeExpenseBillingExpense.InitVars
            End If
        End If
        Me.tableAccountTimeExpenseBillingExpense = CType(MyBase.Tables("AccountTimeExpenseBillingExpense"),AccountTimeExpenseBillingExpenseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountTimeExpenseBillingExpense) Is Nothing) Then
                Me.tableAccountTimeExpenseBillingExpense.InitVars
            End If
        End If
        Me.tablevueTimeBillingWorksheet = CType(MyBase.Tables("vueTimeBillingWorksheet"),vueTimeBillingWorksheetDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueTimeBillingWorksheet) Is Nothing) Then
                Me.tablevueTimeBillingWorksheet.InitVars
            End If
        End If
        Me.tablevueExpenseBillingWorksheet = CType(MyBase.Tables("vueExpenseBillingWorksheet"),vueExpenseBillingWorksheetDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueExpenseBillingWorksheet) Is Nothing) Then
                Me.tablevueExpenseBillingWorksheet.InitVars
            End If
        End If
        Me.tableDataTable1 = CType(MyBase.Tables("DataTable1"),DataTable1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable1) Is Nothing) Then
                Me.tableDataTable1.InitVars
            End If
        End If
        Me.tableViewAccountTimeExpenseBillingTimesheetforEdit = CType(MyBase.Tables("ViewAccountTimeExpenseBillingTimesheetforEdit"),ViewAccountTimeExpenseBillingTimesheetforEditDataTable)
        If (initTable = true) Then
            If (Not (Me.tableViewAccountTimeExpenseBillingTimesheetforEdit) Is Nothing) Then
                Me.tableViewAccountTimeExpenseBillingTimesheetforEdit.InitVars
            End If
        End If
        Me.tablevueAccountTimeExpenseBillingExpenseForEdit = CType(MyBase.Tables("vueAccountTimeExpenseBillingExpenseForEdit"),vueAccountTimeExpenseBillingExpenseForEditDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountTimeExpenseBillingExpenseForEdit) Is Nothing) Then
                Me.tablevueAccountTimeExpenseBillingExpenseForEdit.InitVars
            End If
        End If
        Me.tableAccountEmployeeTimeEntryForParentView = CType(MyBase.Tables("AccountEmployeeTimeEntryForParentView"),AccountEmployeeTimeEntryForParentViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeTimeEntryForParentView) Is Nothing) Then
                Me.tableAccountEmployeeTimeEntryForParentView.InitVars
            End If
        End If
        Me.relationFK_AccountTimeExpenseBillingTimesheet_AccountTimeExpenseBilling = Me.Relations("FK_AccountTimeExpenseBillingTimesheet_AccountTimeExpenseBilling")
        Me.relationFK_AccountTimeExpenseBillingExpense_AccountTimeExpenseBilling = Me.Relations("FK_AccountTimeExpenseBillingExpense_AccountTimeExpenseBilling")
    End Sub
    
End Class
