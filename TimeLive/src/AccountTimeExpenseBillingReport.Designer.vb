Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AccountTimeExpenseBillingReport"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AccountTimeExpenseBillingReport
    Inherits Global.System.Data.DataSet
    
    Private tableAccountTimeExpenseBillingReport As AccountTimeExpenseBillingReportDataTable
    
    Private tableAccountTimeExpenseBillingTimesheetReport As AccountTimeExpenseBillingTimesheetReportDataTable
    
    Private tableAccountTimeExpenseBillingExpenseReport As AccountTimeExpenseBillingExpenseReportDataTable
    
    Private tableAccountTimeExpenseBillingTimesheetTax As AccountTimeExpenseBillingTimesheetTaxDataTable
    
    Private tableAccountTimeExpenseBillingExpenseTax As AccountTimeExpenseBillingExpenseTaxDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AccountTimeExpenseBillingReport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTimeExpenseBillingReportDataTable(ds.Tables("AccountTimeExpenseBillingReport")))
            End If
            If (Not (ds.Tables("AccountTimeExpenseBillingTimesheetReport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTimeExpenseBillingTimesheetReportDataTable(ds.Tables("AccountTimeExpenseBillingTimesheetReport")))
            End If
            If (Not (ds.Tables("AccountTimeExpenseBillingExpenseReport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTimeExpenseBillingExpenseReportDataTable(ds.Tables("AccountTimeExpenseBillingExpenseReport")))
            End If
            If (Not (ds.Tables("AccountTimeExpenseBillingTimesheetTax")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTimeExpenseBillingTimesheetTaxDataTable(ds.Tables("AccountTimeExpenseBillingTimesheetTax")))
            End If
            If (Not (ds.Tables("AccountTimeExpenseBillingExpenseTax")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTimeExpenseBillingExpenseTaxDataTable(ds.Tables("AccountTimeExpenseBillingExpenseTax")))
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
    Public ReadOnly Property _AccountTimeExpenseBillingReport() As AccountTimeExpenseBillingReportDataTable
        Get
            Return Me.tableAccountTimeExpenseBillingReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountTimeExpenseBillingTimesheetReport() As AccountTimeExpenseBillingTimesheetReportDataTable
        Get
            Return Me.tableAccountTimeExpenseBillingTimesheetReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountTimeExpenseBillingExpenseReport() As AccountTimeExpenseBillingExpenseReportDataTable
        Get
            Return Me.tableAccountTimeExpenseBillingExpenseReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountTimeExpenseBillingTimesheetTax() As AccountTimeExpenseBillingTimesheetTaxDataTable
        Get
            Return Me.tableAccountTimeExpenseBillingTimesheetTax
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountTimeExpenseBillingExpenseTax() As AccountTimeExpenseBillingExpenseTaxDataTable
        Get
            Return Me.tableAccountTimeExpenseBillingExpenseTax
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
        Dim cln As AccountTimeExpenseBillingReport = CType(MyBase.Clone,AccountTimeExpenseBillingReport)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("AccountTimeExpenseBillingReport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTimeExpenseBillingReportDataTable(ds.Tables("AccountTimeExpenseBillingReport")))
            End If
            If (Not (ds.Tables("AccountTimeExpenseBillingTimesheetReport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTimeExpenseBillingTimesheetReportDataTable(ds.Tables("AccountTimeExpenseBillingTimesheetReport")))
            End If
            If (Not (ds.Tables("AccountTimeExpenseBillingExpenseReport")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTimeExpenseBillingExpenseReportDataTable(ds.Tables("AccountTimeExpenseBillingExpenseReport")))
            End If
            If (Not (ds.Tables("AccountTimeExpenseBillingTimesheetTax")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTimeExpenseBillingTimesheetTaxDataTable(ds.Tables("AccountTimeExpenseBillingTimesheetTax")))
            End If
            If (Not (ds.Tables("AccountTimeExpenseBillingExpenseTax")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTimeExpenseBillingExpenseTaxDataTable(ds.Tables("AccountTimeExpenseBillingExpenseTax")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableAccountTimeExpenseBillingReport = CType(MyBase.Tables("AccountTimeExpenseBillingReport"),AccountTimeExpenseBillingReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountTimeExpenseBillingReport) Is Nothing) Then
                Me.tableAccountTimeExpenseBillingReport.InitVars
            End If
        End If
        Me.tableAccountTimeExpenseBillingTimesheetReport = CType(MyBase.Tables("AccountTimeExpenseBillingTimesheetReport"),AccountTimeExpenseBillingTimesheetReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountTimeExpenseBillingTimesheetReport) Is Nothing) Then
                Me.tableAccountTimeExpenseBillingTimesheetReport.InitVars
            End If
        End If
        Me.tableAccountTimeExpenseBillingExpenseReport = CType(MyBase.Tables("AccountTimeExpenseBillingExpenseReport"),AccountTimeExpenseBillingExpenseReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountTimeExpenseBillingExpenseReport) Is Nothing) Then
                Me.tableAccountTimeExpenseBillingExpenseReport.InitVars
            End If
        End If
        Me.tableAccountTimeExpenseBillingTimesheetTax = CType(MyBase.Tables("AccountTimeExpenseBillingTimesheetTax"),AccountTimeExpenseBillingTimesheetTaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountTimeExpenseBillingTimesheetTax) Is Nothing) Then
                Me.tableAccountTimeExpenseBillingTimesheetTax.InitVars
            End If
        End If
        Me.tableAccountTimeExpenseBillingExpenseTax = CType(MyBase.Tables("AccountTimeExpenseBillingExpenseTax"),AccountTimeExpenseBillingExpenseTaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountTimeExpenseBillingExpenseTax) Is Nothing) Then
                Me.tableAccountTimeExpenseBillingExpenseTax.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "AccountTimeExpenseBillingReport"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AccountTimeExpenseBillingReport.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAccountTimeExpenseBillingReport = New AccountTimeExpenseBillingReportDataTable
        MyBase.Tables.Add(Me.tableAccountTimeExpenseBillingReport)
        Me.tableAccountTimeExpenseBillingTimesheetReport = New AccountTimeExpenseBillingTimesheetReportDataTable
        MyBase.Tables.Add(Me.tableAccountTimeExpenseBillingTimesheetReport)
        Me.tableAccountTimeExpenseBillingExpenseReport = New AccountTimeExpenseBillingExpenseReportDataTable
        MyBase.Tables.Add(Me.tableAccountTimeExpenseBillingExpenseReport)
        Me.tableAccountTimeExpenseBillingTimesheetTax = New AccountTimeExpenseBillingTimesheetTaxDataTable
        MyBase.Tables.Add(Me.tableAccountTimeExpenseBillingTimesheetTax)
        Me.tableAccountTimeExpenseBillingExpenseTax = New AccountTimeExpenseBillingExpenseTaxDataTable
        MyBase.Tables.Add(Me.tableAccountTimeExpenseBillingExpenseTax)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_AccountTimeExpenseBillingReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAccountTimeExpenseBillingTimesheetReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAccountTimeExpenseBillingExpenseReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAccountTimeExpenseBillingTimesheetTax() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAccountTimeExpenseBillingExpenseTax() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As AccountTimeExpenseBillingReport = New AccountTimeExpenseBillingReport
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AccountTimeExpenseBillingReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of AccountTimeExpenseBillingReportRow)
            
        Private columnInvoiceNumber As Global.System.Data.DataColumn
            
        Private columnInvoiceDate As Global.System.Data.DataColumn
            
        Private columnPONumber As Global.System.Data.DataColumn
            
        Private columnSubTotal As Global.System.Data.DataColumn
            
        Private columnTaxCode1 As Global.System.Data.DataColumn
            
        Private columnTaxCode2 As Global.System.Data.DataColumn
            
        Private columnGrandTotal As Global.System.Data.DataColumn
            
        Private columnAccountId As Global.System.Data.DataColumn
            
        Private columnActualBillingRate As Global.System.Data.DataColumn
            
        Private columnBillHours As Global.System.Data.DataColumn
            
        Private columnTotalAmount As Global.System.Data.DataColumn
            
        Private columnAccountTimeExpenseBillingId As Global.System.Data.DataColumn
            
        Private columnDetail_Description As Global.System.Data.DataColumn
            
        Private columnPartyName As Global.System.Data.DataColumn
            
        Private columnMaster_Description As Global.System.Data.DataColumn
            
        Private columnAddress1 As Global.System.Data.DataColumn
            
        Private columnAddress2 As Global.System.Data.DataColumn
            
        Private columnAccountName As Global.System.Data.DataColumn
            
        Private columnZipCode As Global.System.Data.DataColumn
            
        Private columnState As Global.System.Data.DataColumn
            
        Private columnCity As Global.System.Data.DataColumn
            
        Private columnTelephone As Global.System.Data.DataColumn
            
        Private columnAccountAddress1 As Global.System.Data.DataColumn
            
        Private columnAccountAddress2 As Global.System.Data.DataColumn
            
        Private columnAccountCurrencyId As Global.System.Data.DataColumn
            
        Private columnCurrencyCode As Global.System.Data.DataColumn
            
        Private columnInvoiceNoPrefix As Global.System.Data.DataColumn
            
        Private columnClientState As Global.System.Data.DataColumn
            
        Private columnClientCity As Global.System.Data.DataColumn
            
        Private columnClientZipcode As Global.System.Data.DataColumn
            
        Private columnClientTelephone As Global.System.Data.DataColumn
            
        Private columnClientFax As Global.System.Data.DataColumn
            
        Private columnAccountCountry As Global.System.Data.DataColumn
            
        Private columnClientCountry As Global.System.Data.DataColumn
            
        Private columnTerms As Global.System.Data.DataColumn
            
        Private columnBankDetails As Global.System.Data.DataColumn
            
        Private columnProjectName As Global.System.Data.DataColumn
            
        Private columnMasterProjectName As Global.System.Data.DataColumn
            
        Private columnTimeEntryDate As Global.System.Data.DataColumn
            
        Private columnBillingCycleStartDate As Global.System.Data.DataColumn
            
        Private columnBillingCycleEndDate As Global.System.Data.DataColumn
            
        Private columnEmployeeName As Global.System.Data.DataColumn
            
        Private columnMasterProjectCode As Global.System.Data.DataColumn
            
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AccountTimeExpenseBillingReport"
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
        Public ReadOnly Property InvoiceNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InvoiceDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PONumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPONumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaxCode1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxCode1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaxCode2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxCode2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GrandTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrandTotal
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
        Public ReadOnly Property ActualBillingRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualBillingRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAmount
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountTimeExpenseBillingReportRowChanging As AccountTimeExpenseBillingReportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountTimeExpenseBillingReportRowChanged As AccountTimeExpenseBillingReportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountTimeExpenseBillingReportRowDeleting As AccountTimeExpenseBillingReportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountTimeExpenseBillingReportRowDeleted As AccountTimeExpenseBillingReportRowChangeEventHandler
        
    End Class
    
End Class
