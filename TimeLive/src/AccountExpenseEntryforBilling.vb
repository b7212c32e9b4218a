' Holds an ADO.NET DataSet with three typed tables: expense entries, expense-to-tax-code rows, and
' account tax codes. The outer class builds the three tables in InitClass and keeps each one in a
' field that a typed property returns. Any path that replaces the table objects (binary or XML
' deserialization, ReadXmlSerializable, Clone, or removing a table) ends with InitVars, which
' looks the tables up again by name so the fields match the Tables collection. Each nested table
' class creates its columns in InitClass and re-binds them by name in its own InitVars. Each row
' class reads and writes through those column fields and turns a DBNull read into a
' StrongTypingException. The shared GetTyped*Schema functions give XML serialization a schema and
' add it to the caller's schema set unless an identical one is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


<System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("AccountExpenseEntryforBilling"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AccountExpenseEntryforBilling
    Inherits System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the expense-entry table in Tables. InitClass sets it on a fresh
    ''' instance. InitVars looks it up again by name after deserialization, XML reads, cloning or a
    ''' table removal, so it is Nothing when no table of that name exists.
    ''' </summary>
    Private tableAccountExpenseEntry As AccountExpenseEntryDataTable
    
    ''' <summary>
    ''' Cached reference to the table named "vueAccountExpenseWithTaxCode". It is kept in step with
    ''' Tables the same way as the other two table fields, through InitClass and InitVars.
    ''' </summary>
    Private tablevueAccountExpenseWithTaxCode As vueAccountExpenseWithTaxCodeDataTable
    
    ''' <summary>
    ''' Cached reference to the tax-code table. The AccountTaxCode property returns exactly this
    ''' field, so InitVars must refresh it whenever the table object in Tables is replaced.
    ''' </summary>
    Private tableAccountTaxCode As AccountTaxCodeDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts as
    ''' IncludeSchema, and InitClass sets the same value again. Clone copies it to the new instance
    ''' by hand.
    ''' </summary>
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        ' The base constructor leaves an empty DataSet; InitClass adds everything typed
        ' afterwards.
        MyBase.New
        ' BeginInit and EndInit bracket the schema build, so the DataSet treats the table
        ' additions as one initialization step rather than as separate schema edits.
        Me.BeginInit
        ' InitClass creates the three typed tables, adds them to Tables and stores them in the
        ' cached fields, so the typed properties work as soon as the constructor returns.
        Me.InitClass
        ' One handler serves both the Tables and Relations collections. It reacts only to
        ' removals, running InitVars again so the cached table fields never keep pointing at a
        ' table that has left Tables.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' Subscribed after InitClass, so the three additions made there never reach the handler.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' Closes the initialization bracket opened before InitClass.
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The third argument, false, tells the base DataSet not to build the schema itself. This
        ' constructor then picks the binary path or the XML-schema path below.
        MyBase.New(info, context, false)
        ' For a binary payload, the base constructor has already restored tables, columns and
        ' rows, so only the cached table fields still need binding.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' Passing false skips each table's own InitVars. Each typed table's serialization
            ' constructor already binds its column fields, so the work is not repeated here.
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Returning here skips the XML-schema handling and the GetSerializationData call
            ' further down, which apply only to the non-binary format.
            Return
        End If
        ' The schema arrives as XSD text stored under the key "XmlSchema" in the serialization
        ' info. Below it is parsed either into a scratch DataSet or straight into this instance.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        ' With IncludeSchema the stored schema decides the structure. It is read into a scratch
        ' DataSet, and each known table is rebuilt as its typed class from it.
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Scratch DataSet used only to parse the stored schema. Its table definitions feed the
            ' typed wrappers and the Merge below, and it is not kept afterwards.
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ' The schema text is wrapped in a StringReader and an XmlTextReader because
            ' ReadXmlSchema takes a reader, not a string.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' A typed table is added only if the stored schema has a table with this exact name. A
            ' missing table leaves its cached field Nothing after InitVars, and its typed property
            ' then returns Nothing.
            If (Not (ds.Tables("AccountExpenseEntry")) Is Nothing) Then
                ' The table-copy constructor takes only the name and a few settings from the
                ' scratch table. The typed table it returns has no columns until the Merge below
                ' adds them.
                MyBase.Tables.Add(New AccountExpenseEntryDataTable(ds.Tables("AccountExpenseEntry")))
            End If
            ' Same conditional wrap for the second table name.
            If (Not (ds.Tables("vueAccountExpenseWithTaxCode")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseWithTaxCodeDataTable(ds.Tables("vueAccountExpenseWithTaxCode")))
            End If
            ' Same conditional wrap for the tax-code table name.
            If (Not (ds.Tables("AccountTaxCode")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTaxCodeDataTable(ds.Tables("AccountTaxCode")))
            End If
            ' Dataset-level settings from the stored schema replace those of the freshly
            ' constructed instance. A round trip therefore keeps name, prefix, namespace, locale,
            ' case rule and constraint setting.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied before Merge, so the stored setting decides whether
            ' merged constraints are checked.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies columns and constraints from the scratch
            ' tables into the matching typed tables, which were created with none. With
            ' preserveChanges false, incoming values win where rows meet.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' The parameterless InitVars passes true, so the cached table fields and every table's
            ' column fields are bound now that the merged columns exist.
            Me.InitVars
        Else
            ' When the schema was excluded, the XSD text is read directly into this instance
            ' instead of going through the typed-wrapper steps above.
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema is in place, so each incoming value finds the
        ' column it belongs to.
        Me.GetSerializationData(info, context)
        ' The removal handler is attached only after all schema and data loading is done.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Relation removals are watched as well, though InitVars looks up only tables.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountExpenseEntry() As AccountExpenseEntryDataTable
        Get
            ' Returns the cached field rather than looking up Tables, so it is right only if
            ' InitVars ran after the last table replacement. It is Nothing when no table named
            ' "AccountExpenseEntry" is present.
            Return Me.tableAccountExpenseEntry
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountExpenseWithTaxCode() As vueAccountExpenseWithTaxCodeDataTable
        Get
            ' Same cached-field read for the second table; the field is Nothing if a deserialized
            ' schema lacked this table.
            Return Me.tablevueAccountExpenseWithTaxCode
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountTaxCode() As AccountTaxCodeDataTable
        Get
            ' Same cached-field read for the tax-code table. FindByAccountTaxCodeId and the typed
            ' row members are reached through the object returned here.
            Return Me.tableAccountTaxCode
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            ' The base DataSet reads this property when serializing, to decide whether the schema
            ' is written along with the data.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Any enumeration value is stored as given; Clone later copies whatever is held here.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            ' Shadowed only to hide the collection from designer serialization. The collection
            ' returned is the base one, unchanged.
            Return MyBase.Tables
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
        Get
            ' Also shadowed only for designer visibility. InitClass adds no relations, so on a
            ' fresh instance this collection is empty.
            Return MyBase.Relations
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' The base DataSet calls this when it needs the typed schema set up. It runs the same
        ' InitClass sequence as the public constructor, inside its own BeginInit/EndInit bracket.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As System.Data.DataSet
        ' The base Clone copies the structure but not the rows into a new instance of this type.
        ' It is cast back here so typed members can be reached.
        Dim cln As AccountExpenseEntryforBilling = CType(MyBase.Clone,AccountExpenseEntryforBilling)
        ' Without this call, the copy's cached table fields would not be refreshed against the
        ' tables in the copy's own Tables collection.
        cln.InitVars
        ' The mode is stored in a plain field that the structure copy does not carry, so it is set
        ' on the copy by hand.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning false keeps designers from writing out the Tables collection, since InitClass
        ' rebuilds the tables on construction.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Likewise keeps designers from writing out the Relations collection.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        ' Used when this DataSet is read through XML serialization. With IncludeSchema the
        ' incoming document carries its own schema, so the existing tables are discarded and
        ' rebuilt from it.
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the tables that InitClass built. Otherwise adding the typed tables
            ' below would clash with existing tables of the same names.
            Me.Reset
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ' ReadXml on the scratch DataSet takes in both the inline schema and the row data.
            ds.ReadXml(reader)
            ' As in the deserialization constructor, a table is wrapped only when the document
            ' defines it. A table the document lacks leaves its cached field Nothing after
            ' InitVars.
            If (Not (ds.Tables("AccountExpenseEntry")) Is Nothing) Then
                MyBase.Tables.Add(New AccountExpenseEntryDataTable(ds.Tables("AccountExpenseEntry")))
            End If
            If (Not (ds.Tables("vueAccountExpenseWithTaxCode")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseWithTaxCodeDataTable(ds.Tables("vueAccountExpenseWithTaxCode")))
            End If
            If (Not (ds.Tables("AccountTaxCode")) Is Nothing) Then
                MyBase.Tables.Add(New AccountTaxCodeDataTable(ds.Tables("AccountTaxCode")))
            End If
            ' Dataset-level settings come from the document, so the reloaded instance matches the
            ' one that was written.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' This Merge brings rows as well as columns, because ReadXml filled the scratch
            ' DataSet rather than a schema read alone.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' Binds the cached table fields and every table's column fields to the rebuilt tables.
            Me.InitVars
        Else
            ' Without an inline schema, the data is read straight into the typed tables this
            ' instance already has.
            Me.ReadXml(reader)
            ' Binds the cached fields again to whatever tables and columns are present after the
            ' read.
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        ' Builds a schema object by writing this DataSet's XSD to memory and parsing it back,
        ' because the DataSet gives its schema only as XML text.
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        ' With Nothing as the encoding, the XmlTextWriter writes UTF-8 and omits an encoding
        ' declaration.
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required: the writer left the position at the end, and a reader starting
        ' there would find no content.
        stream.Position = 0
        ' With Nothing as the validation handler, schema errors raise an exception instead of
        ' going to a callback.
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The parameterless form always passes true, so each table also re-binds its column
        ' fields. Only the binary deserialization path passes false.
        Me.InitVars(true)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The lookup is by table name. A missing table gives Nothing, which CType passes through.
        ' A table of that name that is not the typed class makes CType throw InvalidCastException.
        Me.tableAccountExpenseEntry = CType(MyBase.Tables("AccountExpenseEntry"),AccountExpenseEntryDataTable)
        ' Column binding runs only when initTable is true. The binary path skips it because each
        ' table's deserialization constructor already did it.
        If (initTable = true) Then
            ' The Nothing check lets InitVars run when this table is absent, for example after a
            ' removal or a schema without it.
            If (Not (Me.tableAccountExpenseEntry) Is Nothing) Then
                Me.tableAccountExpenseEntry.InitVars
            End If
        End If
        ' Same lookup, cast and optional column binding for the second table.
        Me.tablevueAccountExpenseWithTaxCode = CType(MyBase.Tables("vueAccountExpenseWithTaxCode"),vueAccountExpenseWithTaxCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseWithTaxCode) Is Nothing) Then
                Me.tablevueAccountExpenseWithTaxCode.InitVars
            End If
        End If
        ' Same lookup, cast and optional column binding for the tax-code table.
        Me.tableAccountTaxCode = CType(MyBase.Tables("AccountTaxCode"),AccountTaxCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountTaxCode) Is Nothing) Then
                Me.tableAccountTaxCode.InitVars
            End If
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' The dataset name and namespace set here become part of the written schema.
        ' GetTypedDataSetSchema and every GetTypedTableSchema read Namespace from a fresh
        ' instance, so changing it here changes what they produce.
        Me.DataSetName = "AccountExpenseEntryforBilling"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AccountExpenseEntryforBilling.xsd"
        ' With constraints enforced, the primary keys on the two auto-increment id columns and
        ' every AllowDBNull false setting are checked when rows are added or changed.
        Me.EnforceConstraints = true
        ' Set through the overridden property, so the backing field ends up IncludeSchema.
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        ' The tables are added in this order, which fixes their positions in Tables: expense
        ' entries at index 0, the second table at 1, tax codes at 2.
        Me.tableAccountExpenseEntry = New AccountExpenseEntryDataTable()
        MyBase.Tables.Add(Me.tableAccountExpenseEntry)
        Me.tablevueAccountExpenseWithTaxCode = New vueAccountExpenseWithTaxCodeDataTable()
        MyBase.Tables.Add(Me.tablevueAccountExpenseWithTaxCode)
        Me.tableAccountTaxCode = New AccountTaxCodeDataTable()
        MyBase.Tables.Add(Me.tableAccountTaxCode)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAccountExpenseEntry() As Boolean
        ' Returning false keeps designers from writing this table property out separately, since
        ' InitClass rebuilds the table.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountExpenseWithTaxCode() As Boolean
        ' Same suppression of designer output for the second table property.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAccountTaxCode() As Boolean
        ' Same suppression of designer output for the tax-code table property.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals are handled. InitVars then looks up each table by name, so a removed
        ' table's field becomes Nothing. Additions are ignored: code that adds a replacement table
        ' must call InitVars itself before the typed properties return it.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is built only to read its namespace and schema; it is never returned.
        Dim ds As AccountExpenseEntryforBilling = New AccountExpenseEntryforBilling()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        ' The returned complex type accepts any element in the dataset's namespace. The detailed
        ' structure is left to the full schema that is added to the set below.
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The schema comes from a fresh instance, so it reflects InitClass rather than changes
        ' made to any other instance at run time.
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Schemas are compared only when the set already holds at least one for the same target
        ' namespace; otherwise ours is added straight away.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' Two scratch streams are used: s1 holds our schema once, and s2 is refilled for each
            ' candidate in the set.
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' Our schema is serialized once, before the loop, and every candidate is compared
                ' against the same bytes.
                dsSchema.Write(s1)
                ' Only schemas registered under the same target namespace are candidates.
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    ' Truncating s2 before each write keeps leftover bytes from a longer earlier
                    ' candidate out of the comparison.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Serializations of different lengths cannot be the same text, so the byte
                    ' comparison is skipped for them.
                    If (s1.Length = s2.Length) Then
                        ' Both streams are rewound because writing left their positions at the
                        ' end.
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads both streams one byte at a time, in step, while the bytes agree.
                        ' For two 500-byte schemas that agree throughout, the loop stops with
                        ' s1.Position at 500.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 is taken to mean the set already holds this
                        ' schema, so the type is returned without adding a second copy.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block also runs on the early Return above, so both memory streams
                ' are closed on every exit.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' No matching schema was found, so ours joins the set and the returned type can be
        ' resolved against it.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler signature for the typed expense-entry row events. Its argument carries the row
    ''' already cast to AccountExpenseEntryRow, together with the row action.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountExpenseEntryRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountExpenseEntryRowChangeEvent)
    
    ''' <summary>
    ''' Same typed handler shape for tax-code rows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountTaxCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountTaxCodeRowChangeEvent)
    
    ''' <summary>
    ''' Same typed handler shape for rows of the second table.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub vueAccountExpenseWithTaxCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As vueAccountExpenseWithTaxCodeRowChangeEvent)
    
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AccountExpenseEntryDataTable
        Inherits System.Data.TypedTableBase(Of AccountExpenseEntryRow)
        
        ''' <summary>
        ''' Expense-entry table whose rows are AccountExpenseEntryRow. InitClass creates each column
        ''' field and InitVars re-binds it by name; the row class reads and writes values only
        ''' through these fields. This field is the Int32 auto-increment, read-only primary key.
        ''' </summary>
        Private columnAccountExpenseEntryId As System.Data.DataColumn
        
        ''' <summary>
        ''' DateTime column that rejects DBNull.
        ''' </summary>
        Private columnAccountExpenseEntryDate As System.Data.DataColumn
        
        ''' <summary>
        ''' Required Int32 column; this name also appears in the other two tables.
        ''' </summary>
        Private columnAccountId As System.Data.DataColumn
        
        ''' <summary>
        ''' Required Int32 column.
        ''' </summary>
        Private columnAccountEmployeeId As System.Data.DataColumn
        
        ''' <summary>
        ''' Required Int32 column.
        ''' </summary>
        Private columnAccountProjectId As System.Data.DataColumn
        
        ''' <summary>
        ''' Required Int32 column. The second table has a column of the same name, but no relation
        ''' between them is declared here.
        ''' </summary>
        Private columnAccountExpenseId As System.Data.DataColumn
        
        ''' <summary>
        ''' The table's only String column, capped at 1000 characters; it allows DBNull.
        ''' </summary>
        Private columnDescription As System.Data.DataColumn
        
        ''' <summary>
        ''' Required Double column, whereas AmountBeforeTax and TaxAmount allow DBNull.
        ''' </summary>
        Private columnAmount As System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean that allows DBNull, so a row holds true, false or no value. Check
        ''' IsTeamLeadApprovedNull before reading it.
        ''' </summary>
        Private columnTeamLeadApproved As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable Boolean, handled like the team-lead flag.
        ''' </summary>
        Private columnProjectManagerApproved As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable Boolean, handled like the other approval flags.
        ''' </summary>
        Private columnAdministratorApproved As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable Boolean; the row getter throws on DBNull, so check IsApprovedNull first.
        ''' </summary>
        Private columnApproved As System.Data.DataColumn
        
        ''' <summary>
        ''' Byte column, so values range from 0 to 255; DBNull is allowed.
        ''' </summary>
        Private columnTimeSheetApprovalPathId As System.Data.DataColumn
        
        ''' <summary>
        ''' Required DateTime column.
        ''' </summary>
        Private columnCreatedOn As System.Data.DataColumn
        
        ''' <summary>
        ''' Required Int32 column.
        ''' </summary>
        Private columnCreatedByEmployeeId As System.Data.DataColumn
        
        ''' <summary>
        ''' Required DateTime column.
        ''' </summary>
        Private columnModifiedOn As System.Data.DataColumn
        
        ''' <summary>
        ''' Required Int32 column.
        ''' </summary>
        Private columnModifiedByEmployeeId As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable Boolean column.
        ''' </summary>
        Private columnIsBillable As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable Boolean column.
        ''' </summary>
        Private columnRejected As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable Double column.
        ''' </summary>
        Private columnQuantity As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable Double column.
        ''' </summary>
        Private columnRate As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable Double column.
        ''' </summary>
        Private columnAmountBeforeTax As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable Double column.
        ''' </summary>
        Private columnTaxAmount As System.Data.DataColumn
        
        ''' <summary>
        ''' The only Boolean in this table that rejects DBNull, which is why its row getter has no
        ''' DBNull guard.
        ''' </summary>
        Private columnReimburse As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable Int32 column.
        ''' </summary>
        Private columnAccountCurrencyId As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable Int32 column.
        ''' </summary>
        Private columnAccountPaymentMethodId As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable Int32 column.
        ''' </summary>
        Private columnAccountBaseCurrencyId As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable Double column.
        ''' </summary>
        Private columnExchangeRate As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable Boolean column.
        ''' </summary>
        Private columnSubmitted As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable Int32 column; the other two tables have a column of the same name.
        ''' </summary>
        Private columnAccountTaxZoneId As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable Boolean column.
        ''' </summary>
        Private columnBilled As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable Guid column, the last in column order and so the last element of the ItemArray
        ''' built by AddAccountExpenseEntryRow.
        ''' </summary>
        Private columnAccountTimeExpenseBillingExpenseId As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass because the dataset's InitVars finds this table by
            ' exactly this name.
            Me.TableName = "AccountExpenseEntry"
            Me.BeginInit
            ' InitClass adds all 32 columns and the primary-key constraint, inside the
            ' BeginInit/EndInit bracket.
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Builds an empty, column-less typed table from a scratch table's settings. The
            ' dataset calls it from its deserialization and XML-read paths and then merges the
            ' columns in.
            MyBase.New
            Me.TableName = table.TableName
            ' table.DataSet must not be Nothing; the dataset's callers pass tables taken from a
            ' DataSet. Settings are copied only when they differ from the owning DataSet's, so
            ' values that were merely inherited stay inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so "en-US" against "fr-FR" differs and
            ' copies the table's locale.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they differ from the DataSet's.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns and rows from the serialized data, and
            ' InitVars then points the column fields at them. This is why the dataset's binary
            ' path passes false to its own InitVars.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountExpenseEntryIdColumn() As System.Data.DataColumn
            Get
                ' Returns the cached key column. The field is Nothing until InitClass or InitVars
                ' has run on this instance.
                Return Me.columnAccountExpenseEntryId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountExpenseEntryDateColumn() As System.Data.DataColumn
            Get
                Return Me.columnAccountExpenseEntryDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountIdColumn() As System.Data.DataColumn
            Get
                Return Me.columnAccountId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountEmployeeIdColumn() As System.Data.DataColumn
            Get
                Return Me.columnAccountEmployeeId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountProjectIdColumn() As System.Data.DataColumn
            Get
                Return Me.columnAccountProjectId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountExpenseIdColumn() As System.Data.DataColumn
            Get
                Return Me.columnAccountExpenseId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmountColumn() As System.Data.DataColumn
            Get
                ' Column objects like this one are what the row properties pass to the row
                ' indexer, so a stale field would make the row read the wrong column or fail.
                Return Me.columnAmount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeamLeadApprovedColumn() As System.Data.DataColumn
            Get
                Return Me.columnTeamLeadApproved
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProjectManagerApprovedColumn() As System.Data.DataColumn
            Get
                Return Me.columnProjectManagerApproved
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AdministratorApprovedColumn() As System.Data.DataColumn
            Get
                Return Me.columnAdministratorApproved
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApprovedColumn() As System.Data.DataColumn
            Get
                Return Me.columnApproved
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimeSheetApprovalPathIdColumn() As System.Data.DataColumn
            Get
                Return Me.columnTimeSheetApprovalPathId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreatedOnColumn() As System.Data.DataColumn
            Get
                Return Me.columnCreatedOn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreatedByEmployeeIdColumn() As System.Data.DataColumn
            Get
                Return Me.columnCreatedByEmployeeId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModifiedOnColumn() As System.Data.DataColumn
            Get
                Return Me.columnModifiedOn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModifiedByEmployeeIdColumn() As System.Data.DataColumn
            Get
                Return Me.columnModifiedByEmployeeId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsBillableColumn() As System.Data.DataColumn
            Get
                Return Me.columnIsBillable
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RejectedColumn() As System.Data.DataColumn
            Get
                Return Me.columnRejected
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QuantityColumn() As System.Data.DataColumn
            Get
                Return Me.columnQuantity
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RateColumn() As System.Data.DataColumn
            Get
                Return Me.columnRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmountBeforeTaxColumn() As System.Data.DataColumn
            Get
                Return Me.columnAmountBeforeTax
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaxAmountColumn() As System.Data.DataColumn
            Get
                Return Me.columnTaxAmount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReimburseColumn() As System.Data.DataColumn
            Get
                ' Returns the cached field for the only non-nullable Boolean column in this table.
                Return Me.columnReimburse
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountCurrencyIdColumn() As System.Data.DataColumn
            Get
                Return Me.columnAccountCurrencyId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountPaymentMethodIdColumn() As System.Data.DataColumn
            Get
                Return Me.columnAccountPaymentMethodId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountBaseCurrencyIdColumn() As System.Data.DataColumn
            Get
                Return Me.columnAccountBaseCurrencyId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExchangeRateColumn() As System.Data.DataColumn
            Get
                Return Me.columnExchangeRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmittedColumn() As System.Data.DataColumn
            Get
                Return Me.columnSubmitted
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountTaxZoneIdColumn() As System.Data.DataColumn
            Get
                Return Me.columnAccountTaxZoneId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BilledColumn() As System.Data.DataColumn
            Get
                Return Me.columnBilled
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountTimeExpenseBillingExpenseIdColumn() As System.Data.DataColumn
            Get
                ' Returns the cached Guid column, bound like the others by InitClass or InitVars.
                Return Me.columnAccountTimeExpenseBillingExpenseId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count also counts rows marked Deleted whose change has not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AccountExpenseEntryRow
            Get
                ' Zero-based index into Rows; an index outside 0 to Count-1 raises the
                ' collection's out-of-range error. The cast succeeds because NewRowFromBuilder
                ' creates only typed rows.
                Return CType(Me.Rows(index),AccountExpenseEntryRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging, before a change to a row is committed, with the row and its
        ''' action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountExpenseEntryRowChanging As AccountExpenseEntryRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged, after a row change, including adds made by
        ''' AddAccountExpenseEntryRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountExpenseEntryRowChanged As AccountExpenseEntryRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting, before a row is deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountExpenseEntryRowDeleting As AccountExpenseEntryRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted, after a row is deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountExpenseEntryRowDeleted As AccountExpenseEntryRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAccountExpenseEntryRow(ByVal row As AccountExpenseEntryRow)
            ' Adds a row built with NewAccountExpenseEntryRow. Rows.Add checks the key and the
            ' non-null columns, so a row whose AccountId is still DBNull is refused.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAccountExpenseEntryRow( _
                    ByVal AccountExpenseEntryDate As Date,  _
                    ByVal AccountId As Integer,  _
                    ByVal AccountEmployeeId As Integer,  _
                    ByVal AccountProjectId As Integer,  _
                    ByVal AccountExpenseId As Integer,  _
                    ByVal Description As String,  _
                    ByVal Amount As Double,  _
                    ByVal TeamLeadApproved As Boolean,  _
                    ByVal ProjectManagerApproved As Boolean,  _
                    ByVal AdministratorApproved As Boolean,  _
                    ByVal Approved As Boolean,  _
                    ByVal TimeSheetApprovalPathId As Byte,  _
                    ByVal CreatedOn As Date,  _
                    ByVal CreatedByEmployeeId As Integer,  _
                    ByVal ModifiedOn As Date,  _
                    ByVal ModifiedByEmployeeId As Integer,  _
                    ByVal IsBillable As Boolean,  _
                    ByVal Rejected As Boolean,  _
                    ByVal Quantity As Double,  _
                    ByVal Rate As Double,  _
                    ByVal AmountBeforeTax As Double,  _
                    ByVal TaxAmount As Double,  _
                    ByVal Reimburse As Boolean,  _
                    ByVal AccountCurrencyId As Integer,  _
                    ByVal AccountPaymentMethodId As Integer,  _
                    ByVal AccountBaseCurrencyId As Integer,  _
                    ByVal ExchangeRate As Double,  _
                    ByVal Submitted As Boolean,  _
                    ByVal AccountTaxZoneId As Integer,  _
                    ByVal Billed As Boolean,  _
                    ByVal AccountTimeExpenseBillingExpenseId As System.Guid) As AccountExpenseEntryRow
            ' The row is created first, detached, so ItemArray can fill every column in one
            ' assignment.
            Dim rowAccountExpenseEntryRow As AccountExpenseEntryRow = CType(Me.NewRow,AccountExpenseEntryRow)
            ' The order must match the column order in InitClass exactly. Nothing in position 0
            ' lets the auto-increment column supply the id: in a fresh, empty table with the
            ' default seed 0 and step 1, the first row gets id 0 and the second id 1.
            Dim columnValuesArray() As Object = New Object() {Nothing, AccountExpenseEntryDate, AccountId, AccountEmployeeId, AccountProjectId, AccountExpenseId, Description, Amount, TeamLeadApproved, ProjectManagerApproved, AdministratorApproved, Approved, TimeSheetApprovalPathId, CreatedOn, CreatedByEmployeeId, ModifiedOn, ModifiedByEmployeeId, IsBillable, Rejected, Quantity, Rate, AmountBeforeTax, TaxAmount, Reimburse, AccountCurrencyId, AccountPaymentMethodId, AccountBaseCurrencyId, ExchangeRate, Submitted, AccountTaxZoneId, Billed, AccountTimeExpenseBillingExpenseId}
            ' ItemArray sets all 32 columns in one step. An element given as Nothing, such as a
            ' Nothing Description, takes the column's default value instead.
            rowAccountExpenseEntryRow.ItemArray = columnValuesArray
            ' Rows.Add checks key uniqueness and nulls, then raises the typed changing and changed
            ' events with the Add action.
            Me.Rows.Add(rowAccountExpenseEntryRow)
            ' The row is returned already attached to this table.
            Return rowAccountExpenseEntryRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAccountExpenseEntryId(ByVal AccountExpenseEntryId As Integer) As AccountExpenseEntryRow
            ' Find searches on the primary key set by Constraint1 and returns Nothing when no row
            ' has that id. For example, FindByAccountExpenseEntryId(42) on a table without id 42
            ' gives Nothing.
            Return CType(Me.Rows.Find(New Object() {AccountExpenseEntryId}),AccountExpenseEntryRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base Clone copies the structure through CreateInstance but no rows. InitVars
            ' then binds the copy's column fields to the copy's own columns.
            Dim cln As AccountExpenseEntryDataTable = CType(MyBase.Clone,AccountExpenseEntryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' Lets the base DataTable make copies as this typed class rather than as a plain
            ' DataTable, which the cast in Clone needs.
            Return New AccountExpenseEntryDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each field is bound by column name. A column missing by name leaves its field
            ' Nothing, and any row property that uses it then fails.
            Me.columnAccountExpenseEntryId = MyBase.Columns("AccountExpenseEntryId")
            Me.columnAccountExpenseEntryDate = MyBase.Columns("AccountExpenseEntryDate")
            Me.columnAccountId = MyBase.Columns("AccountId")
            Me.columnAccountEmployeeId = MyBase.Columns("AccountEmployeeId")
            Me.columnAccountProjectId = MyBase.Columns("AccountProjectId")
            Me.columnAccountExpenseId = MyBase.Columns("AccountExpenseId")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnTeamLeadApproved = MyBase.Columns("TeamLeadApproved")
            Me.columnProjectManagerApproved = MyBase.Columns("ProjectManagerApproved")
            Me.columnAdministratorApproved = MyBase.Columns("AdministratorApproved")
            Me.columnApproved = MyBase.Columns("Approved")
            Me.columnTimeSheetApprovalPathId = MyBase.Columns("TimeSheetApprovalPathId")
            Me.columnCreatedOn = MyBase.Columns("CreatedOn")
            Me.columnCreatedByEmployeeId = MyBase.Columns("CreatedByEmployeeId")
            Me.columnModifiedOn = MyBase.Columns("ModifiedOn")
            Me.columnModifiedByEmployeeId = MyBase.Columns("ModifiedByEmployeeId")
            Me.columnIsBillable = MyBase.Columns("IsBillable")
            Me.columnRejected = MyBase.Columns("Rejected")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnAmountBeforeTax = MyBase.Columns("AmountBeforeTax")
            Me.columnTaxAmount = MyBase.Columns("TaxAmount")
            Me.columnReimburse = MyBase.Columns("Reimburse")
            Me.columnAccountCurrencyId = MyBase.Columns("AccountCurrencyId")
            Me.columnAccountPaymentMethodId = MyBase.Columns("AccountPaymentMethodId")
            Me.columnAccountBaseCurrencyId = MyBase.Columns("AccountBaseCurrencyId")
            Me.columnExchangeRate = MyBase.Columns("ExchangeRate")
            Me.columnSubmitted = MyBase.Columns("Submitted")
            Me.columnAccountTaxZoneId = MyBase.Columns("AccountTaxZoneId")
            Me.columnBilled = MyBase.Columns("Billed")
            Me.columnAccountTimeExpenseBillingExpenseId = MyBase.Columns("AccountTimeExpenseBillingExpenseId")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Every column uses MappingType.Element, so each is written as a child element in XML.
            ' A Nothing expression makes it a plain stored column.
            Me.columnAccountExpenseEntryId = New System.Data.DataColumn("AccountExpenseEntryId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountExpenseEntryId)
            Me.columnAccountExpenseEntryDate = New System.Data.DataColumn("AccountExpenseEntryDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountExpenseEntryDate)
            Me.columnAccountId = New System.Data.DataColumn("AccountId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountId)
            Me.columnAccountEmployeeId = New System.Data.DataColumn("AccountEmployeeId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountEmployeeId)
            Me.columnAccountProjectId = New System.Data.DataColumn("AccountProjectId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountProjectId)
            Me.columnAccountExpenseId = New System.Data.DataColumn("AccountExpenseId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountExpenseId)
            Me.columnDescription = New System.Data.DataColumn("Description", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnAmount = New System.Data.DataColumn("Amount", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnTeamLeadApproved = New System.Data.DataColumn("TeamLeadApproved", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeamLeadApproved)
            Me.columnProjectManagerApproved = New System.Data.DataColumn("ProjectManagerApproved", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectManagerApproved)
            Me.columnAdministratorApproved = New System.Data.DataColumn("AdministratorApproved", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdministratorApproved)
            Me.columnApproved = New System.Data.DataColumn("Approved", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApproved)
            Me.columnTimeSheetApprovalPathId = New System.Data.DataColumn("TimeSheetApprovalPathId", GetType(System.Byte), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeSheetApprovalPathId)
            Me.columnCreatedOn = New System.Data.DataColumn("CreatedOn", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedOn)
            Me.columnCreatedByEmployeeId = New System.Data.DataColumn("CreatedByEmployeeId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedByEmployeeId)
            Me.columnModifiedOn = New System.Data.DataColumn("ModifiedOn", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedOn)
            Me.columnModifiedByEmployeeId = New System.Data.DataColumn("ModifiedByEmployeeId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedByEmployeeId)
            Me.columnIsBillable = New System.Data.DataColumn("IsBillable", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsBillable)
            Me.columnRejected = New System.Data.DataColumn("Rejected", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRejected)
            Me.columnQuantity = New System.Data.DataColumn("Quantity", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnRate = New System.Data.DataColumn("Rate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnAmountBeforeTax = New System.Data.DataColumn("AmountBeforeTax", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountBeforeTax)
            Me.columnTaxAmount = New System.Data.DataColumn("TaxAmount", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAmount)
            Me.columnReimburse = New System.Data.DataColumn("Reimburse", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReimburse)
            Me.columnAccountCurrencyId = New System.Data.DataColumn("AccountCurrencyId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountCurrencyId)
            Me.columnAccountPaymentMethodId = New System.Data.DataColumn("AccountPaymentMethodId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountPaymentMethodId)
            Me.columnAccountBaseCurrencyId = New System.Data.DataColumn("AccountBaseCurrencyId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountBaseCurrencyId)
            Me.columnExchangeRate = New System.Data.DataColumn("ExchangeRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchangeRate)
            Me.columnSubmitted = New System.Data.DataColumn("Submitted", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmitted)
            Me.columnAccountTaxZoneId = New System.Data.DataColumn("AccountTaxZoneId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountTaxZoneId)
            Me.columnBilled = New System.Data.DataColumn("Billed", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBilled)
            Me.columnAccountTimeExpenseBillingExpenseId = New System.Data.DataColumn("AccountTimeExpenseBillingExpenseId", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountTimeExpenseBillingExpenseId)
            ' Passing true makes this unique constraint the table's PrimaryKey as well, which
            ' Rows.Find in FindByAccountExpenseEntryId needs.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnAccountExpenseEntryId}, true))
            ' Rows added without an id receive the next value in the sequence.
            Me.columnAccountExpenseEntryId.AutoIncrement = true
            Me.columnAccountExpenseEntryId.AllowDBNull = false
            ' ReadOnly stops an id from being changed once a row is in the table.
            Me.columnAccountExpenseEntryId.ReadOnly = true
            Me.columnAccountExpenseEntryId.Unique = true
            ' The columns marked here reject DBNull; every column not listed keeps the default and
            ' allows it.
            Me.columnAccountExpenseEntryDate.AllowDBNull = false
            Me.columnAccountId.AllowDBNull = false
            Me.columnAccountEmployeeId.AllowDBNull = false
            Me.columnAccountProjectId.AllowDBNull = false
            Me.columnAccountExpenseId.AllowDBNull = false
            ' Strings longer than 1000 characters are refused for this column.
            Me.columnDescription.MaxLength = 1000
            Me.columnAmount.AllowDBNull = false
            Me.columnCreatedOn.AllowDBNull = false
            Me.columnCreatedByEmployeeId.AllowDBNull = false
            Me.columnModifiedOn.AllowDBNull = false
            Me.columnModifiedByEmployeeId.AllowDBNull = false
            ' Marks Reimburse as required; the other Booleans in this table allow DBNull.
            Me.columnReimburse.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAccountExpenseEntryRow() As AccountExpenseEntryRow
            ' Returns a detached typed row that is not in Rows until AddAccountExpenseEntryRow or
            ' Rows.Add is called.
            Return CType(Me.NewRow,AccountExpenseEntryRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' NewRow calls this factory. That is why casts to AccountExpenseEntryRow throughout
            ' this table succeed.
            Return New AccountExpenseEntryRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class it holds, for operations that create typed row
            ' arrays.
            Return GetType(AccountExpenseEntryRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged subscribers hear of the change
            ' before typed ones.
            MyBase.OnRowChanged(e)
            ' The hidden backing delegate for the event is Nothing when no one has subscribed, so
            ' no event argument object is built in that case.
            If (Not (Me.AccountExpenseEntryRowChangedEvent) Is Nothing) Then
                RaiseEvent AccountExpenseEntryRowChanged(Me, New AccountExpenseEntryRowChangeEvent(CType(e.Row,AccountExpenseEntryRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged: the base handler first, then the typed event only if
            ' subscribed.
            MyBase.OnRowChanging(e)
            If (Not (Me.AccountExpenseEntryRowChangingEvent) Is Nothing) Then
                RaiseEvent AccountExpenseEntryRowChanging(Me, New AccountExpenseEntryRowChangeEvent(CType(e.Row,AccountExpenseEntryRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Same pattern for completed deletions. The row passed along is in the Deleted state.
            MyBase.OnRowDeleted(e)
            If (Not (Me.AccountExpenseEntryRowDeletedEvent) Is Nothing) Then
                RaiseEvent AccountExpenseEntryRowDeleted(Me, New AccountExpenseEntryRowChangeEvent(CType(e.Row,AccountExpenseEntryRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Same pattern for deletions about to happen, while the row's values can still be
            ' read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.AccountExpenseEntryRowDeletingEvent) Is Nothing) Then
                RaiseEvent AccountExpenseEntryRowDeleting(Me, New AccountExpenseEntryRowChangeEvent(CType(e.Row,AccountExpenseEntryRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAccountExpenseEntryRow(ByVal row As AccountExpenseEntryRow)
            ' Rows.Remove deletes and accepts in one step. The row leaves Rows and no Deleted
            ' state is left for a later update to find.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML complex type for serializing this table alone: a sequence of two
            ' wildcards plus two fixed attributes.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is built only to read its namespace and schema.
            Dim ds As AccountExpenseEntryforBilling = New AccountExpenseEntryforBilling()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts XML Schema elements, so an inline schema may come before
            ' the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 makes the inline schema optional.
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded MaxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates such elements only when a matching declaration is known.
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires the DiffGram element, the format the DataSet uses to
            ' write rows with their change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 means exactly one DiffGram element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            ' The fixed "namespace" attribute carries the dataset's namespace from InitClass.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            ' The fixed "tableTypeName" attribute names this table class, so a reader can tell
            ' which typed table the XML describes.
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AccountExpenseEntryDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' From here on, the dataset schema is added to the set as in GetTypedDataSetSchema,
            ' skipping it when an identical copy is already registered.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The comparison runs only if the set already holds a schema with the same target
            ' namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' Our schema is written to s1 once and compared against every candidate.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is cleared so each candidate is compared without leftovers from the
                        ' previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different lengths skip the byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Walks both streams while the bytes agree.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the type is returned
                            ' without adding the schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early Return.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No match was found, so the dataset schema is added to the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class vueAccountExpenseWithTaxCodeDataTable
        Inherits System.Data.TypedTableBase(Of vueAccountExpenseWithTaxCodeRow)
        
        ''' <summary>
        ''' Table class with ten columns, no primary key and no auto-increment column. It has no
        ''' Find method, and duplicate rows are allowed. This field is a required Int32.
        ''' </summary>
        Private columnAccountExpenseId As System.Data.DataColumn
        
        ''' <summary>
        ''' Required Int32 column.
        ''' </summary>
        Private columnAccountId As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable Int32 column.
        ''' </summary>
        Private columnAccountExpenseTypeId As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable String column of up to 100 characters.
        ''' </summary>
        Private columnExpenseType As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable Boolean column.
        ''' </summary>
        Private columnIsQuantityField As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable String column of up to 100 characters.
        ''' </summary>
        Private columnQuantityFieldCaption As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable String column of up to 200 characters; the tax-code table's Formula has the
        ''' same limit but rejects DBNull.
        ''' </summary>
        Private columnFormula As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable String column of up to 100 characters.
        ''' </summary>
        Private columnTaxCode As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable Int32 column.
        ''' </summary>
        Private columnAccountTaxZoneId As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable Int32 column. The tax-code table has a key of the same name, but no relation
        ''' connects the two here.
        ''' </summary>
        Private columnAccountTaxCodeId As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The dataset's InitVars finds this table by this exact name, so it must match the
            ' string used there.
            Me.TableName = "vueAccountExpenseWithTaxCode"
            Me.BeginInit
            ' InitClass adds the ten columns and their limits; no constraint is added.
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Copies only settings from a scratch table; the dataset merges the columns in
            ' afterwards.
            MyBase.New
            Me.TableName = table.TableName
            ' Copied only when it differs from the owning DataSet's, so inherited values stay
            ' inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name, as in the other tables.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns and rows, and InitVars binds the column fields
            ' to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountExpenseIdColumn() As System.Data.DataColumn
            Get
                ' Returns the cached required id column.
                Return Me.columnAccountExpenseId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountIdColumn() As System.Data.DataColumn
            Get
                Return Me.columnAccountId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountExpenseTypeIdColumn() As System.Data.DataColumn
            Get
                Return Me.columnAccountExpenseTypeId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExpenseTypeColumn() As System.Data.DataColumn
            Get
                Return Me.columnExpenseType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsQuantityFieldColumn() As System.Data.DataColumn
            Get
                Return Me.columnIsQuantityField
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QuantityFieldCaptionColumn() As System.Data.DataColumn
            Get
                Return Me.columnQuantityFieldCaption
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FormulaColumn() As System.Data.DataColumn
            Get
                Return Me.columnFormula
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaxCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnTaxCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountTaxZoneIdColumn() As System.Data.DataColumn
            Get
                Return Me.columnAccountTaxZoneId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountTaxCodeIdColumn() As System.Data.DataColumn
            Get
                ' Returns the cached nullable tax-code id column.
                Return Me.columnAccountTaxCodeId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As vueAccountExpenseWithTaxCodeRow
            Get
                ' Zero-based typed indexer; the cast holds because NewRowFromBuilder creates only
                ' typed rows.
                Return CType(Me.Rows(index),vueAccountExpenseWithTaxCodeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging before a row change is committed.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountExpenseWithTaxCodeRowChanging As vueAccountExpenseWithTaxCodeRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after a row change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountExpenseWithTaxCodeRowChanged As vueAccountExpenseWithTaxCodeRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before a deletion.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountExpenseWithTaxCodeRowDeleting As vueAccountExpenseWithTaxCodeRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after a deletion.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountExpenseWithTaxCodeRowDeleted As vueAccountExpenseWithTaxCodeRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvueAccountExpenseWithTaxCodeRow(ByVal row As vueAccountExpenseWithTaxCodeRow)
            ' Adds a row made by NewvueAccountExpenseWithTaxCodeRow. Only AccountExpenseId and
            ' AccountId are checked for DBNull, and no uniqueness is checked.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvueAccountExpenseWithTaxCodeRow(ByVal AccountExpenseId As Integer, ByVal AccountId As Integer, ByVal AccountExpenseTypeId As Integer, ByVal ExpenseType As String, ByVal IsQuantityField As Boolean, ByVal QuantityFieldCaption As String, ByVal Formula As String, ByVal TaxCode As String, ByVal AccountTaxZoneId As Integer, ByVal AccountTaxCodeId As Integer) As vueAccountExpenseWithTaxCodeRow
            ' The detached row is created first so all ten values can be set together.
            Dim rowvueAccountExpenseWithTaxCodeRow As vueAccountExpenseWithTaxCodeRow = CType(Me.NewRow,vueAccountExpenseWithTaxCodeRow)
            ' All ten values are supplied in InitClass column order; unlike the other two tables,
            ' none is Nothing because no column auto-increments.
            Dim columnValuesArray() As Object = New Object() {AccountExpenseId, AccountId, AccountExpenseTypeId, ExpenseType, IsQuantityField, QuantityFieldCaption, Formula, TaxCode, AccountTaxZoneId, AccountTaxCodeId}
            ' ItemArray assigns every column at once.
            rowvueAccountExpenseWithTaxCodeRow.ItemArray = columnValuesArray
            ' Rows.Add raises the typed changing and changed events with the Add action.
            Me.Rows.Add(rowvueAccountExpenseWithTaxCodeRow)
            Return rowvueAccountExpenseWithTaxCodeRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base Clone copies the structure without rows through CreateInstance, and
            ' InitVars binds the copy's column fields.
            Dim cln As vueAccountExpenseWithTaxCodeDataTable = CType(MyBase.Clone,vueAccountExpenseWithTaxCodeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' Lets clones and copies be created as this typed class.
            Return New vueAccountExpenseWithTaxCodeDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each field is looked up by column name; a column missing by name leaves its field
            ' Nothing.
            Me.columnAccountExpenseId = MyBase.Columns("AccountExpenseId")
            Me.columnAccountId = MyBase.Columns("AccountId")
            Me.columnAccountExpenseTypeId = MyBase.Columns("AccountExpenseTypeId")
            Me.columnExpenseType = MyBase.Columns("ExpenseType")
            Me.columnIsQuantityField = MyBase.Columns("IsQuantityField")
            Me.columnQuantityFieldCaption = MyBase.Columns("QuantityFieldCaption")
            Me.columnFormula = MyBase.Columns("Formula")
            Me.columnTaxCode = MyBase.Columns("TaxCode")
            Me.columnAccountTaxZoneId = MyBase.Columns("AccountTaxZoneId")
            Me.columnAccountTaxCodeId = MyBase.Columns("AccountTaxCodeId")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which is the order
            ' AddvueAccountExpenseWithTaxCodeRow relies on.
            Me.columnAccountExpenseId = New System.Data.DataColumn("AccountExpenseId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountExpenseId)
            Me.columnAccountId = New System.Data.DataColumn("AccountId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountId)
            Me.columnAccountExpenseTypeId = New System.Data.DataColumn("AccountExpenseTypeId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountExpenseTypeId)
            Me.columnExpenseType = New System.Data.DataColumn("ExpenseType", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpenseType)
            Me.columnIsQuantityField = New System.Data.DataColumn("IsQuantityField", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsQuantityField)
            Me.columnQuantityFieldCaption = New System.Data.DataColumn("QuantityFieldCaption", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantityFieldCaption)
            Me.columnFormula = New System.Data.DataColumn("Formula", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormula)
            Me.columnTaxCode = New System.Data.DataColumn("TaxCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCode)
            Me.columnAccountTaxZoneId = New System.Data.DataColumn("AccountTaxZoneId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountTaxZoneId)
            Me.columnAccountTaxCodeId = New System.Data.DataColumn("AccountTaxCodeId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountTaxCodeId)
            ' Only AccountExpenseId and AccountId reject DBNull; the other eight columns allow it.
            Me.columnAccountExpenseId.AllowDBNull = false
            Me.columnAccountId.AllowDBNull = false
            ' Text limits: ExpenseType, QuantityFieldCaption and TaxCode take up to 100
            ' characters, Formula up to 200.
            Me.columnExpenseType.MaxLength = 100
            Me.columnQuantityFieldCaption.MaxLength = 100
            Me.columnFormula.MaxLength = 200
            Me.columnTaxCode.MaxLength = 100
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvueAccountExpenseWithTaxCodeRow() As vueAccountExpenseWithTaxCodeRow
            ' Returns a detached typed row that must be added before it belongs to Rows.
            Return CType(Me.NewRow,vueAccountExpenseWithTaxCodeRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' NewRow calls this factory, which makes the casts throughout this table valid.
            Return New vueAccountExpenseWithTaxCodeRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class it holds.
            Return GetType(vueAccountExpenseWithTaxCodeRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event if anyone subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.vueAccountExpenseWithTaxCodeRowChangedEvent) Is Nothing) Then
                RaiseEvent vueAccountExpenseWithTaxCodeRowChanged(Me, New vueAccountExpenseWithTaxCodeRowChangeEvent(CType(e.Row,vueAccountExpenseWithTaxCodeRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Same pattern for changes about to happen.
            MyBase.OnRowChanging(e)
            If (Not (Me.vueAccountExpenseWithTaxCodeRowChangingEvent) Is Nothing) Then
                RaiseEvent vueAccountExpenseWithTaxCodeRowChanging(Me, New vueAccountExpenseWithTaxCodeRowChangeEvent(CType(e.Row,vueAccountExpenseWithTaxCodeRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Same pattern after a deletion.
            MyBase.OnRowDeleted(e)
            If (Not (Me.vueAccountExpenseWithTaxCodeRowDeletedEvent) Is Nothing) Then
                RaiseEvent vueAccountExpenseWithTaxCodeRowDeleted(Me, New vueAccountExpenseWithTaxCodeRowChangeEvent(CType(e.Row,vueAccountExpenseWithTaxCodeRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Same pattern before a deletion.
            MyBase.OnRowDeleting(e)
            If (Not (Me.vueAccountExpenseWithTaxCodeRowDeletingEvent) Is Nothing) Then
                RaiseEvent vueAccountExpenseWithTaxCodeRowDeleting(Me, New vueAccountExpenseWithTaxCodeRowChangeEvent(CType(e.Row,vueAccountExpenseWithTaxCodeRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevueAccountExpenseWithTaxCodeRow(ByVal row As vueAccountExpenseWithTaxCodeRow)
            ' Deletes and accepts in one step, so no Deleted row is left behind.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds the same two-wildcard complex type as the expense-entry table, differing only
            ' in the fixed table type name.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AccountExpenseEntryforBilling = New AccountExpenseEntryforBilling()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' Optional, repeatable XML Schema elements for an inline schema, processed laxly.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' Exactly one DiffGram element carrying the row data.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed to the namespace set in the dataset's InitClass.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Fixed to this table's class name.
            attribute2.FixedValue = "vueAccountExpenseWithTaxCodeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The full dataset schema is what gets added to the set, not a schema for this table
            ' alone.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison runs only when the set already has a schema for this target namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' Serialize ours once for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Clear s2 before writing each candidate.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only same-length serializations are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advance both streams while their bytes agree.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as already registered, so nothing is
                            ' added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closes both streams on every exit, including the early Return.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Adds the dataset schema when no matching copy was found.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AccountTaxCodeDataTable
        Inherits System.Data.TypedTableBase(Of AccountTaxCodeRow)
        
        ''' <summary>
        ''' Tax-code table with seven columns. This field is the Int32 auto-increment, read-only
        ''' primary key, which FindByAccountTaxCodeId searches.
        ''' </summary>
        Private columnAccountTaxCodeId As System.Data.DataColumn
        
        ''' <summary>
        ''' Required Int32 column.
        ''' </summary>
        Private columnAccountId As System.Data.DataColumn
        
        ''' <summary>
        ''' Required String column of up to 100 characters.
        ''' </summary>
        Private columnTaxCode As System.Data.DataColumn
        
        ''' <summary>
        ''' Required String column of up to 200 characters.
        ''' </summary>
        Private columnFormula As System.Data.DataColumn
        
        ''' <summary>
        ''' Int16 column, so values range from -32768 to 32767; DBNull is allowed.
        ''' </summary>
        Private columnMasterTaxCodeId As System.Data.DataColumn
        
        ''' <summary>
        ''' Required Boolean column.
        ''' </summary>
        Private columnIsDisabled As System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable Int32 column.
        ''' </summary>
        Private columnAccountTaxZoneId As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The dataset's InitVars finds this table by this exact name.
            Me.TableName = "AccountTaxCode"
            Me.BeginInit
            ' InitClass adds the seven columns and the primary-key constraint.
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Creates a column-less typed table from a scratch table's settings, for the dataset
            ' to merge columns into.
            MyBase.New
            Me.TableName = table.TableName
            ' Copied only where the table differs from its DataSet, so inherited settings stay
            ' inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales compared by name, as in the other tables.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the serialized columns and rows, and InitVars binds
            ' the fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountTaxCodeIdColumn() As System.Data.DataColumn
            Get
                ' Returns the cached key column.
                Return Me.columnAccountTaxCodeId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountIdColumn() As System.Data.DataColumn
            Get
                Return Me.columnAccountId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaxCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnTaxCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FormulaColumn() As System.Data.DataColumn
            Get
                Return Me.columnFormula
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MasterTaxCodeIdColumn() As System.Data.DataColumn
            Get
                ' Returns the cached Int16 column, the only Short-typed column in the dataset.
                Return Me.columnMasterTaxCodeId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsDisabledColumn() As System.Data.DataColumn
            Get
                Return Me.columnIsDisabled
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountTaxZoneIdColumn() As System.Data.DataColumn
            Get
                Return Me.columnAccountTaxZoneId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts all rows in Rows, including rows marked Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AccountTaxCodeRow
            Get
                ' Zero-based typed indexer backed by Rows.
                Return CType(Me.Rows(index),AccountTaxCodeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging before a committed change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountTaxCodeRowChanging As AccountTaxCodeRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after a change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountTaxCodeRowChanged As AccountTaxCodeRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before a deletion.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountTaxCodeRowDeleting As AccountTaxCodeRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after a deletion.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountTaxCodeRowDeleted As AccountTaxCodeRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAccountTaxCodeRow(ByVal row As AccountTaxCodeRow)
            ' Adds a prepared row; the key, AccountId, TaxCode, Formula and IsDisabled are checked
            ' for DBNull.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAccountTaxCodeRow( _
                    ByVal AccountId As Integer,  _
                    ByVal TaxCode As String,  _
                    ByVal Formula As String,  _
                    ByVal MasterTaxCodeId As Short,  _
                    ByVal IsDisabled As Boolean,  _
                    ByVal AccountTaxZoneId As Integer) As AccountTaxCodeRow
            ' The detached row is created first so ItemArray can fill it in one step.
            Dim rowAccountTaxCodeRow As AccountTaxCodeRow = CType(Me.NewRow,AccountTaxCodeRow)
            ' Nothing in position 0 lets the auto-increment key supply AccountTaxCodeId. In a
            ' fresh, empty table with the default seed 0 and step 1, the first two rows get ids 0
            ' and 1.
            Dim columnValuesArray() As Object = New Object() {Nothing, AccountId, TaxCode, Formula, MasterTaxCodeId, IsDisabled, AccountTaxZoneId}
            ' Values are assigned in InitClass column order.
            rowAccountTaxCodeRow.ItemArray = columnValuesArray
            ' Rows.Add checks key uniqueness and required columns, then raises the typed events.
            Me.Rows.Add(rowAccountTaxCodeRow)
            ' The row is returned attached to this table.
            Return rowAccountTaxCodeRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAccountTaxCodeId(ByVal AccountTaxCodeId As Integer) As AccountTaxCodeRow
            ' Searches on the primary key set by Constraint1. It returns Nothing when no tax code
            ' has the given id, for example id 7 in a table whose ids are 0 and 1.
            Return CType(Me.Rows.Find(New Object() {AccountTaxCodeId}),AccountTaxCodeRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base Clone copies the structure without rows via CreateInstance, and InitVars
            ' binds the copy's column fields.
            Dim cln As AccountTaxCodeDataTable = CType(MyBase.Clone,AccountTaxCodeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' Makes clones and copies typed.
            Return New AccountTaxCodeDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Binds each field by column name; a missing name leaves that field Nothing.
            Me.columnAccountTaxCodeId = MyBase.Columns("AccountTaxCodeId")
            Me.columnAccountId = MyBase.Columns("AccountId")
            Me.columnTaxCode = MyBase.Columns("TaxCode")
            Me.columnFormula = MyBase.Columns("Formula")
            Me.columnMasterTaxCodeId = MyBase.Columns("MasterTaxCodeId")
            Me.columnIsDisabled = MyBase.Columns("IsDisabled")
            Me.columnAccountTaxZoneId = MyBase.Columns("AccountTaxZoneId")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order AddAccountTaxCodeRow's value array assumes.
            Me.columnAccountTaxCodeId = New System.Data.DataColumn("AccountTaxCodeId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountTaxCodeId)
            Me.columnAccountId = New System.Data.DataColumn("AccountId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountId)
            Me.columnTaxCode = New System.Data.DataColumn("TaxCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCode)
            Me.columnFormula = New System.Data.DataColumn("Formula", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormula)
            Me.columnMasterTaxCodeId = New System.Data.DataColumn("MasterTaxCodeId", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterTaxCodeId)
            Me.columnIsDisabled = New System.Data.DataColumn("IsDisabled", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDisabled)
            Me.columnAccountTaxZoneId = New System.Data.DataColumn("AccountTaxZoneId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountTaxZoneId)
            ' Passing true also makes AccountTaxCodeId the table's PrimaryKey, which Find needs.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnAccountTaxCodeId}, true))
            ' Rows added without an id receive the next sequence value.
            Me.columnAccountTaxCodeId.AutoIncrement = true
            Me.columnAccountTaxCodeId.AllowDBNull = false
            ' Once a row is in the table, its id cannot be changed.
            Me.columnAccountTaxCodeId.ReadOnly = true
            Me.columnAccountTaxCodeId.Unique = true
            Me.columnAccountId.AllowDBNull = false
            ' TaxCode and Formula both reject DBNull; their length limits are 100 and 200
            ' characters.
            Me.columnTaxCode.AllowDBNull = false
            Me.columnTaxCode.MaxLength = 100
            Me.columnFormula.AllowDBNull = false
            Me.columnFormula.MaxLength = 200
            ' IsDisabled rejects DBNull, so its row getter has no null guard.
            Me.columnIsDisabled.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAccountTaxCodeRow() As AccountTaxCodeRow
            ' Returns a detached typed row that joins Rows only when added.
            Return CType(Me.NewRow,AccountTaxCodeRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' NewRow calls this factory, so every row in this table is an AccountTaxCodeRow.
            Return New AccountTaxCodeRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class it holds.
            Return GetType(AccountTaxCodeRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event if subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.AccountTaxCodeRowChangedEvent) Is Nothing) Then
                RaiseEvent AccountTaxCodeRowChanged(Me, New AccountTaxCodeRowChangeEvent(CType(e.Row,AccountTaxCodeRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Same pattern before a change is committed.
            MyBase.OnRowChanging(e)
            If (Not (Me.AccountTaxCodeRowChangingEvent) Is Nothing) Then
                RaiseEvent AccountTaxCodeRowChanging(Me, New AccountTaxCodeRowChangeEvent(CType(e.Row,AccountTaxCodeRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Same pattern after a deletion.
            MyBase.OnRowDeleted(e)
            If (Not (Me.AccountTaxCodeRowDeletedEvent) Is Nothing) Then
                RaiseEvent AccountTaxCodeRowDeleted(Me, New AccountTaxCodeRowChangeEvent(CType(e.Row,AccountTaxCodeRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Same pattern before a deletion.
            MyBase.OnRowDeleting(e)
            If (Not (Me.AccountTaxCodeRowDeletingEvent) Is Nothing) Then
                RaiseEvent AccountTaxCodeRowDeleting(Me, New AccountTaxCodeRowChangeEvent(CType(e.Row,AccountTaxCodeRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAccountTaxCodeRow(ByVal row As AccountTaxCodeRow)
            ' Deletes and accepts at once, leaving no Deleted row behind.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds the two-wildcard complex type used for this table, with its own fixed type
            ' name.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AccountExpenseEntryforBilling = New AccountExpenseEntryforBilling()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' Optional, repeatable XML Schema elements for an inline schema.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' Exactly one DiffGram element with the rows.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Namespace taken from a fresh dataset instance.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Fixed to this table's class name.
            attribute2.FixedValue = "AccountTaxCodeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The complete dataset schema is the one registered in the set.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison runs only when the set already has a schema for this target namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' Our serialization is written once for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is cleared before each candidate is written.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Length mismatch rules a candidate out without reading bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together while the bytes agree.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as already present, so the type is
                            ' returned without adding.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Streams are closed on every exit.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No equal schema was found, so the dataset schema is registered.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AccountExpenseEntryRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, stored once at construction so each property can reach its
        ''' column field without casting Me.Table again.
        ''' </summary>
        Private tableAccountExpenseEntry As AccountExpenseEntryDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor sets Me.Table from the builder. The cast succeeds because the
            ' table's NewRowFromBuilder creates these rows.
            Me.tableAccountExpenseEntry = CType(Me.Table,AccountExpenseEntryDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseEntryId() As Integer
            Get
                ' The id column rejects DBNull, so there is no guard. A DBNull here would make
                ' CType throw InvalidCastException directly, not StrongTypingException.
                Return CType(Me(Me.tableAccountExpenseEntry.AccountExpenseEntryIdColumn),Integer)
            End Get
            Set
                ' The column is ReadOnly, so assigning an id to a row already in the table is
                ' refused.
                Me(Me.tableAccountExpenseEntry.AccountExpenseEntryIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseEntryDate() As Date
            Get
                ' Required column with no guard; on a new row still holding DBNull this cast
                ' throws InvalidCastException.
                Return CType(Me(Me.tableAccountExpenseEntry.AccountExpenseEntryDateColumn),Date)
            End Get
            Set
                ' Stores the DateTime in the row's current version, which raises the table's
                ' row-change events once the row is attached.
                Me(Me.tableAccountExpenseEntry.AccountExpenseEntryDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                ' Required column read without a DBNull guard.
                Return CType(Me(Me.tableAccountExpenseEntry.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.AccountIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeId() As Integer
            Get
                ' Required column read without a DBNull guard.
                Return CType(Me(Me.tableAccountExpenseEntry.AccountEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.AccountEmployeeIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectId() As Integer
            Get
                ' Required column read without a DBNull guard.
                Return CType(Me(Me.tableAccountExpenseEntry.AccountProjectIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.AccountProjectIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseId() As Integer
            Get
                ' Required column read without a DBNull guard.
                Return CType(Me(Me.tableAccountExpenseEntry.AccountExpenseIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.AccountExpenseIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                ' Description allows DBNull, so the read is wrapped: converting DBNull to String
                ' fails with InvalidCastException.
                Try 
                    Return CType(Me(Me.tableAccountExpenseEntry.DescriptionColumn),String)
                Catch e As System.InvalidCastException
                    ' The cast failure is rethrown as StrongTypingException with the original as
                    ' inner exception. Check IsDescriptionNull before reading.
                    Throw New System.Data.StrongTypingException("The value for column 'Description' in table 'AccountExpenseEntry' is DBNull.", e)
                End Try
            End Get
            Set
                ' To clear the value, use SetDescriptionNull; values over 1000 characters are
                ' refused by the column limit.
                Me(Me.tableAccountExpenseEntry.DescriptionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Amount() As Double
            Get
                ' Amount rejects DBNull, so the read has no guard.
                Return CType(Me(Me.tableAccountExpenseEntry.AmountColumn),Double)
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.AmountColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TeamLeadApproved() As Boolean
            Get
                ' This approval flag allows DBNull, so a DBNull read is turned into a
                ' StrongTypingException.
                Try 
                    Return CType(Me(Me.tableAccountExpenseEntry.TeamLeadApprovedColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TeamLeadApproved' in table 'AccountExpenseEntry' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' Setting true or false replaces any DBNull; SetTeamLeadApprovedNull restores it.
                Me(Me.tableAccountExpenseEntry.TeamLeadApprovedColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectManagerApproved() As Boolean
            Get
                ' Guarded read of a nullable approval flag; check IsProjectManagerApprovedNull
                ' first.
                Try 
                    Return CType(Me(Me.tableAccountExpenseEntry.ProjectManagerApprovedColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ProjectManagerApproved' in table 'AccountExpenseEntry' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.ProjectManagerApprovedColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdministratorApproved() As Boolean
            Get
                ' Guarded read of a nullable approval flag; check IsAdministratorApprovedNull
                ' first.
                Try 
                    Return CType(Me(Me.tableAccountExpenseEntry.AdministratorApprovedColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'AdministratorApproved' in table 'AccountExpenseEntry' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.AdministratorApprovedColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Approved() As Boolean
            Get
                ' Guarded read of the nullable overall approval flag.
                Try 
                    Return CType(Me(Me.tableAccountExpenseEntry.ApprovedColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Approved' in table 'AccountExpenseEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.ApprovedColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeSheetApprovalPathId() As Byte
            Get
                ' Guarded read of the nullable Byte column. The value is always between 0 and 255
                ' when present.
                Try 
                    Return CType(Me(Me.tableAccountExpenseEntry.TimeSheetApprovalPathIdColumn),Byte)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TimeSheetApprovalPathId' in table 'AccountExpenseEntry' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                ' A value outside 0 to 255 cannot be stored in the Byte column.
                Me(Me.tableAccountExpenseEntry.TimeSheetApprovalPathIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedOn() As Date
            Get
                ' Required column read without a guard.
                Return CType(Me(Me.tableAccountExpenseEntry.CreatedOnColumn),Date)
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.CreatedOnColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedByEmployeeId() As Integer
            Get
                ' Required column read without a guard.
                Return CType(Me(Me.tableAccountExpenseEntry.CreatedByEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.CreatedByEmployeeIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedOn() As Date
            Get
                ' Required column read without a guard.
                Return CType(Me(Me.tableAccountExpenseEntry.ModifiedOnColumn),Date)
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.ModifiedOnColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedByEmployeeId() As Integer
            Get
                ' Required column read without a guard.
                Return CType(Me(Me.tableAccountExpenseEntry.ModifiedByEmployeeIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.ModifiedByEmployeeIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsBillable() As Boolean
            Get
                ' Guarded read of a nullable Boolean; check IsIsBillableNull first.
                Try 
                    Return CType(Me(Me.tableAccountExpenseEntry.IsBillableColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'IsBillable' in table 'AccountExpenseEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.IsBillableColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rejected() As Boolean
            Get
                Try 
                    ' Guarded read of a nullable Boolean; check IsRejectedNull first.
                    Return CType(Me(Me.tableAccountExpenseEntry.RejectedColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Rejected' in table 'AccountExpenseEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.RejectedColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quantity() As Double
            Get
                Try 
                    ' Guarded read of a nullable Double; check IsQuantityNull first.
                    Return CType(Me(Me.tableAccountExpenseEntry.QuantityColumn),Double)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Quantity' in table 'AccountExpenseEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.QuantityColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate() As Double
            Get
                Try 
                    ' Guarded read of a nullable Double; check IsRateNull first.
                    Return CType(Me(Me.tableAccountExpenseEntry.RateColumn),Double)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Rate' in table 'AccountExpenseEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.RateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmountBeforeTax() As Double
            Get
                Try 
                    ' Guarded read of a nullable Double; check IsAmountBeforeTaxNull first.
                    Return CType(Me(Me.tableAccountExpenseEntry.AmountBeforeTaxColumn),Double)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'AmountBeforeTax' in table 'AccountExpenseEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.AmountBeforeTaxColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxAmount() As Double
            Get
                Try 
                    ' Guarded read of a nullable Double; check IsTaxAmountNull first.
                    Return CType(Me(Me.tableAccountExpenseEntry.TaxAmountColumn),Double)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TaxAmount' in table 'AccountExpenseEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.TaxAmountColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reimburse() As Boolean
            Get
                ' Reimburse rejects DBNull, so this is the table's one Boolean getter without a
                ' guard.
                Return CType(Me(Me.tableAccountExpenseEntry.ReimburseColumn),Boolean)
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.ReimburseColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountCurrencyId() As Integer
            Get
                Try 
                    ' Guarded read of a nullable Int32; check IsAccountCurrencyIdNull first.
                    Return CType(Me(Me.tableAccountExpenseEntry.AccountCurrencyIdColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'AccountCurrencyId' in table 'AccountExpenseEntry' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.AccountCurrencyIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountPaymentMethodId() As Integer
            Get
                Try 
                    ' Guarded read of a nullable Int32; check IsAccountPaymentMethodIdNull first.
                    Return CType(Me(Me.tableAccountExpenseEntry.AccountPaymentMethodIdColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'AccountPaymentMethodId' in table 'AccountExpenseEntry' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.AccountPaymentMethodIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountBaseCurrencyId() As Integer
            Get
                Try 
                    ' Guarded read of a nullable Int32; check IsAccountBaseCurrencyIdNull first.
                    Return CType(Me(Me.tableAccountExpenseEntry.AccountBaseCurrencyIdColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'AccountBaseCurrencyId' in table 'AccountExpenseEntry' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.AccountBaseCurrencyIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExchangeRate() As Double
            Get
                Try 
                    ' Guarded read of a nullable Double; check IsExchangeRateNull first.
                    Return CType(Me(Me.tableAccountExpenseEntry.ExchangeRateColumn),Double)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ExchangeRate' in table 'AccountExpenseEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.ExchangeRateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Submitted() As Boolean
            Get
                Try 
                    ' Guarded read of a nullable Boolean; check IsSubmittedNull first.
                    Return CType(Me(Me.tableAccountExpenseEntry.SubmittedColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Submitted' in table 'AccountExpenseEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.SubmittedColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTaxZoneId() As Integer
            Get
                Try 
                    ' Guarded read of a nullable Int32; check IsAccountTaxZoneIdNull first.
                    Return CType(Me(Me.tableAccountExpenseEntry.AccountTaxZoneIdColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'AccountTaxZoneId' in table 'AccountExpenseEntry' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.AccountTaxZoneIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Billed() As Boolean
            Get
                Try 
                    ' Guarded read of a nullable Boolean; check IsBilledNull first.
                    Return CType(Me(Me.tableAccountExpenseEntry.BilledColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Billed' in table 'AccountExpenseEntry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountExpenseEntry.BilledColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTimeExpenseBillingExpenseId() As System.Guid
            Get
                Try 
                    ' The raw column value is fetched first and converted to Guid in the branches
                    ' below, inside the same guard as the other nullable getters.
                    Dim r As Object = Me(Me.tableAccountExpenseEntry.AccountTimeExpenseBillingExpenseIdColumn)
                    If (r Is Nothing) Then
                        Return CType(Nothing,System.Guid)
                    Else
                        Return CType(r,System.Guid)
                    End If
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'AccountTimeExpenseBillingExpenseId' in table 'AccountExpens"& _ 
                            "eEntry' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the Guid; SetAccountTimeExpenseBillingExpenseIdNull returns the column to
                ' DBNull.
                Me(Me.tableAccountExpenseEntry.AccountTimeExpenseBillingExpenseIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            ' Reports whether the value is DBNull, so callers can avoid the exception thrown by
            ' the Description getter.
            Return Me.IsNull(Me.tableAccountExpenseEntry.DescriptionColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescriptionNull()
            ' DBNull is accepted here because the column allows it.
            Me(Me.tableAccountExpenseEntry.DescriptionColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeamLeadApprovedNull() As Boolean
            ' Test this before reading TeamLeadApproved.
            Return Me.IsNull(Me.tableAccountExpenseEntry.TeamLeadApprovedColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeamLeadApprovedNull()
            ' Returns the flag to the no-value state, distinct from false.
            Me(Me.tableAccountExpenseEntry.TeamLeadApprovedColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProjectManagerApprovedNull() As Boolean
            ' Test this before reading ProjectManagerApproved.
            Return Me.IsNull(Me.tableAccountExpenseEntry.ProjectManagerApprovedColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProjectManagerApprovedNull()
            ' Returns the flag to DBNull.
            Me(Me.tableAccountExpenseEntry.ProjectManagerApprovedColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAdministratorApprovedNull() As Boolean
            ' Test this before reading AdministratorApproved.
            Return Me.IsNull(Me.tableAccountExpenseEntry.AdministratorApprovedColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAdministratorApprovedNull()
            ' Returns the flag to DBNull.
            Me(Me.tableAccountExpenseEntry.AdministratorApprovedColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsApprovedNull() As Boolean
            ' Test this before reading Approved.
            Return Me.IsNull(Me.tableAccountExpenseEntry.ApprovedColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetApprovedNull()
            ' Returns the flag to DBNull.
            Me(Me.tableAccountExpenseEntry.ApprovedColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTimeSheetApprovalPathIdNull() As Boolean
            ' Test this before reading TimeSheetApprovalPathId.
            Return Me.IsNull(Me.tableAccountExpenseEntry.TimeSheetApprovalPathIdColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTimeSheetApprovalPathIdNull()
            ' Clears the Byte column to DBNull.
            Me(Me.tableAccountExpenseEntry.TimeSheetApprovalPathIdColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsBillableNull() As Boolean
            ' Test this before reading IsBillable.
            Return Me.IsNull(Me.tableAccountExpenseEntry.IsBillableColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsBillableNull()
            ' Clears the flag to DBNull.
            Me(Me.tableAccountExpenseEntry.IsBillableColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRejectedNull() As Boolean
            ' Test this before reading Rejected.
            Return Me.IsNull(Me.tableAccountExpenseEntry.RejectedColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRejectedNull()
            ' Clears the flag to DBNull.
            Me(Me.tableAccountExpenseEntry.RejectedColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQuantityNull() As Boolean
            ' Test this before reading Quantity.
            Return Me.IsNull(Me.tableAccountExpenseEntry.QuantityColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQuantityNull()
            ' Clears the Double to DBNull, which differs from storing 0.
            Me(Me.tableAccountExpenseEntry.QuantityColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRateNull() As Boolean
            ' Test this before reading Rate.
            Return Me.IsNull(Me.tableAccountExpenseEntry.RateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRateNull()
            ' Clears Rate to DBNull.
            Me(Me.tableAccountExpenseEntry.RateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAmountBeforeTaxNull() As Boolean
            ' Test this before reading AmountBeforeTax.
            Return Me.IsNull(Me.tableAccountExpenseEntry.AmountBeforeTaxColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAmountBeforeTaxNull()
            ' Clears AmountBeforeTax to DBNull.
            Me(Me.tableAccountExpenseEntry.AmountBeforeTaxColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTaxAmountNull() As Boolean
            ' Test this before reading TaxAmount.
            Return Me.IsNull(Me.tableAccountExpenseEntry.TaxAmountColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTaxAmountNull()
            ' Clears TaxAmount to DBNull.
            Me(Me.tableAccountExpenseEntry.TaxAmountColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountCurrencyIdNull() As Boolean
            ' Test this before reading AccountCurrencyId.
            Return Me.IsNull(Me.tableAccountExpenseEntry.AccountCurrencyIdColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountCurrencyIdNull()
            ' Clears the currency id to DBNull.
            Me(Me.tableAccountExpenseEntry.AccountCurrencyIdColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountPaymentMethodIdNull() As Boolean
            ' Test this before reading AccountPaymentMethodId.
            Return Me.IsNull(Me.tableAccountExpenseEntry.AccountPaymentMethodIdColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountPaymentMethodIdNull()
            ' Clears the payment method id to DBNull.
            Me(Me.tableAccountExpenseEntry.AccountPaymentMethodIdColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountBaseCurrencyIdNull() As Boolean
            ' Test this before reading AccountBaseCurrencyId.
            Return Me.IsNull(Me.tableAccountExpenseEntry.AccountBaseCurrencyIdColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountBaseCurrencyIdNull()
            ' Clears the base currency id to DBNull.
            Me(Me.tableAccountExpenseEntry.AccountBaseCurrencyIdColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsExchangeRateNull() As Boolean
            ' Test this before reading ExchangeRate.
            Return Me.IsNull(Me.tableAccountExpenseEntry.ExchangeRateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetExchangeRateNull()
            ' Clears ExchangeRate to DBNull.
            Me(Me.tableAccountExpenseEntry.ExchangeRateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubmittedNull() As Boolean
            ' Test this before reading Submitted.
            Return Me.IsNull(Me.tableAccountExpenseEntry.SubmittedColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubmittedNull()
            ' Clears Submitted to DBNull.
            Me(Me.tableAccountExpenseEntry.SubmittedColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountTaxZoneIdNull() As Boolean
            ' Test this before reading AccountTaxZoneId.
            Return Me.IsNull(Me.tableAccountExpenseEntry.AccountTaxZoneIdColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountTaxZoneIdNull()
            ' Clears the tax zone id to DBNull.
            Me(Me.tableAccountExpenseEntry.AccountTaxZoneIdColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBilledNull() As Boolean
            ' Test this before reading Billed.
            Return Me.IsNull(Me.tableAccountExpenseEntry.BilledColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBilledNull()
            ' Clears Billed to DBNull.
            Me(Me.tableAccountExpenseEntry.BilledColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountTimeExpenseBillingExpenseIdNull() As Boolean
            ' Test this before reading AccountTimeExpenseBillingExpenseId.
            Return Me.IsNull(Me.tableAccountExpenseEntry.AccountTimeExpenseBillingExpenseIdColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountTimeExpenseBillingExpenseIdNull()
            ' Clears the Guid column to DBNull.
            Me(Me.tableAccountExpenseEntry.AccountTimeExpenseBillingExpenseIdColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vueAccountExpenseWithTaxCodeRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, cached at construction for column access.
        ''' </summary>
        Private tablevueAccountExpenseWithTaxCode As vueAccountExpenseWithTaxCodeDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table comes from the builder; the cast holds because the table's
            ' NewRowFromBuilder creates these rows.
            Me.tablevueAccountExpenseWithTaxCode = CType(Me.Table,vueAccountExpenseWithTaxCodeDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseId() As Integer
            Get
                ' Required column, read without a DBNull guard; a DBNull value makes CType throw
                ' InvalidCastException.
                Return CType(Me(Me.tablevueAccountExpenseWithTaxCode.AccountExpenseIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseWithTaxCode.AccountExpenseIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                ' Required column, read without a guard.
                Return CType(Me(Me.tablevueAccountExpenseWithTaxCode.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevueAccountExpenseWithTaxCode.AccountIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountExpenseTypeId() As Integer
            Get
                ' Nullable Int32; a DBNull read becomes StrongTypingException, so check
                ' IsAccountExpenseTypeIdNull first.
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseWithTaxCode.AccountExpenseTypeIdColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'AccountExpenseTypeId' in table 'vueAccountExpenseWithTaxCode"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseWithTaxCode.AccountExpenseTypeIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExpenseType() As String
            Get
                ' Nullable String; a DBNull read becomes StrongTypingException.
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseWithTaxCode.ExpenseTypeColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ExpenseType' in table 'vueAccountExpenseWithTaxCode' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Values over 100 characters are refused by the column limit.
                Me(Me.tablevueAccountExpenseWithTaxCode.ExpenseTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsQuantityField() As Boolean
            Get
                ' Nullable Boolean; check IsIsQuantityFieldNull first.
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseWithTaxCode.IsQuantityFieldColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'IsQuantityField' in table 'vueAccountExpenseWithTaxCode' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseWithTaxCode.IsQuantityFieldColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QuantityFieldCaption() As String
            Get
                ' Nullable String; check IsQuantityFieldCaptionNull first.
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseWithTaxCode.QuantityFieldCaptionColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'QuantityFieldCaption' in table 'vueAccountExpenseWithTaxCode"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseWithTaxCode.QuantityFieldCaptionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Formula() As String
            Get
                ' Nullable String of up to 200 characters; check IsFormulaNull first.
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseWithTaxCode.FormulaColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Formula' in table 'vueAccountExpenseWithTaxCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseWithTaxCode.FormulaColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxCode() As String
            Get
                ' Nullable String; check IsTaxCodeNull first.
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseWithTaxCode.TaxCodeColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TaxCode' in table 'vueAccountExpenseWithTaxCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseWithTaxCode.TaxCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTaxZoneId() As Integer
            Get
                ' Nullable Int32; check IsAccountTaxZoneIdNull first.
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseWithTaxCode.AccountTaxZoneIdColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'AccountTaxZoneId' in table 'vueAccountExpenseWithTaxCode' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseWithTaxCode.AccountTaxZoneIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTaxCodeId() As Integer
            Get
                ' Nullable Int32; check IsAccountTaxCodeIdNull first.
                Try 
                    Return CType(Me(Me.tablevueAccountExpenseWithTaxCode.AccountTaxCodeIdColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'AccountTaxCodeId' in table 'vueAccountExpenseWithTaxCode' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountExpenseWithTaxCode.AccountTaxCodeIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountExpenseTypeIdNull() As Boolean
            ' True when the expense type id holds DBNull.
            Return Me.IsNull(Me.tablevueAccountExpenseWithTaxCode.AccountExpenseTypeIdColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountExpenseTypeIdNull()
            ' Clears the expense type id to DBNull.
            Me(Me.tablevueAccountExpenseWithTaxCode.AccountExpenseTypeIdColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsExpenseTypeNull() As Boolean
            ' True when ExpenseType holds DBNull.
            Return Me.IsNull(Me.tablevueAccountExpenseWithTaxCode.ExpenseTypeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetExpenseTypeNull()
            ' Clears ExpenseType to DBNull.
            Me(Me.tablevueAccountExpenseWithTaxCode.ExpenseTypeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsQuantityFieldNull() As Boolean
            ' True when IsQuantityField holds DBNull.
            Return Me.IsNull(Me.tablevueAccountExpenseWithTaxCode.IsQuantityFieldColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsQuantityFieldNull()
            ' Clears IsQuantityField to DBNull.
            Me(Me.tablevueAccountExpenseWithTaxCode.IsQuantityFieldColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQuantityFieldCaptionNull() As Boolean
            ' True when the caption holds DBNull.
            Return Me.IsNull(Me.tablevueAccountExpenseWithTaxCode.QuantityFieldCaptionColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQuantityFieldCaptionNull()
            ' Clears the caption to DBNull.
            Me(Me.tablevueAccountExpenseWithTaxCode.QuantityFieldCaptionColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFormulaNull() As Boolean
            ' True when Formula holds DBNull.
            Return Me.IsNull(Me.tablevueAccountExpenseWithTaxCode.FormulaColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFormulaNull()
            ' Clears Formula to DBNull.
            Me(Me.tablevueAccountExpenseWithTaxCode.FormulaColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTaxCodeNull() As Boolean
            ' True when TaxCode holds DBNull.
            Return Me.IsNull(Me.tablevueAccountExpenseWithTaxCode.TaxCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTaxCodeNull()
            ' Clears TaxCode to DBNull.
            Me(Me.tablevueAccountExpenseWithTaxCode.TaxCodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountTaxZoneIdNull() As Boolean
            ' True when the tax zone id holds DBNull.
            Return Me.IsNull(Me.tablevueAccountExpenseWithTaxCode.AccountTaxZoneIdColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountTaxZoneIdNull()
            ' Clears the tax zone id to DBNull.
            Me(Me.tablevueAccountExpenseWithTaxCode.AccountTaxZoneIdColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountTaxCodeIdNull() As Boolean
            ' True when the tax code id holds DBNull.
            Return Me.IsNull(Me.tablevueAccountExpenseWithTaxCode.AccountTaxCodeIdColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountTaxCodeIdNull()
            ' Clears the tax code id to DBNull.
            Me(Me.tablevueAccountExpenseWithTaxCode.AccountTaxCodeIdColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AccountTaxCodeRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, cached when the row is built.
        ''' </summary>
        Private tableAccountTaxCode As AccountTaxCodeDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because AccountTaxCodeDataTable.NewRowFromBuilder creates these rows.
            Me.tableAccountTaxCode = CType(Me.Table,AccountTaxCodeDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTaxCodeId() As Integer
            Get
                ' Key column; it rejects DBNull, so there is no guard.
                Return CType(Me(Me.tableAccountTaxCode.AccountTaxCodeIdColumn),Integer)
            End Get
            Set
                ' The key column is ReadOnly, so changing it on an attached row is refused.
                Me(Me.tableAccountTaxCode.AccountTaxCodeIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                ' Required column, read without a guard.
                Return CType(Me(Me.tableAccountTaxCode.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountTaxCode.AccountIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxCode() As String
            Get
                ' TaxCode rejects DBNull, so unlike the same-named property on the other row
                ' class, this getter has no guard.
                Return CType(Me(Me.tableAccountTaxCode.TaxCodeColumn),String)
            End Get
            Set
                ' Values over 100 characters are refused by the column limit.
                Me(Me.tableAccountTaxCode.TaxCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Formula() As String
            Get
                ' Formula rejects DBNull here, so the read has no guard; the limit is 200
                ' characters.
                Return CType(Me(Me.tableAccountTaxCode.FormulaColumn),String)
            End Get
            Set
                Me(Me.tableAccountTaxCode.FormulaColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MasterTaxCodeId() As Short
            Get
                Try 
                    ' The Int16 column allows DBNull, so the read is guarded; check
                    ' IsMasterTaxCodeIdNull first.
                    Return CType(Me(Me.tableAccountTaxCode.MasterTaxCodeIdColumn),Short)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'MasterTaxCodeId' in table 'AccountTaxCode' is DBNull.", e)
                End Try
            End Get
            Set
                ' Values must fit Int16, from -32768 to 32767.
                Me(Me.tableAccountTaxCode.MasterTaxCodeIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsDisabled() As Boolean
            Get
                ' Required Boolean, read without a guard.
                Return CType(Me(Me.tableAccountTaxCode.IsDisabledColumn),Boolean)
            End Get
            Set
                Me(Me.tableAccountTaxCode.IsDisabledColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountTaxZoneId() As Integer
            Get
                Try 
                    ' Nullable Int32, read with a guard; check IsAccountTaxZoneIdNull first.
                    Return CType(Me(Me.tableAccountTaxCode.AccountTaxZoneIdColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'AccountTaxZoneId' in table 'AccountTaxCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountTaxCode.AccountTaxZoneIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMasterTaxCodeIdNull() As Boolean
            ' True when MasterTaxCodeId holds DBNull.
            Return Me.IsNull(Me.tableAccountTaxCode.MasterTaxCodeIdColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMasterTaxCodeIdNull()
            ' Clears MasterTaxCodeId to DBNull.
            Me(Me.tableAccountTaxCode.MasterTaxCodeIdColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountTaxZoneIdNull() As Boolean
            ' True when AccountTaxZoneId holds DBNull.
            Return Me.IsNull(Me.tableAccountTaxCode.AccountTaxZoneIdColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountTaxZoneIdNull()
            ' Clears AccountTaxZoneId to DBNull.
            Me(Me.tableAccountTaxCode.AccountTaxZoneIdColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class AccountExpenseEntryRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' The typed row the event concerns, passed in by the table's OnRow* overrides.
        ''' </summary>
        Private eventRow As AccountExpenseEntryRow
        
        ''' <summary>
        ''' What happened to the row, copied from the untyped event's Action, for example Add or
        ''' Delete.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As AccountExpenseEntryRow, ByVal action As System.Data.DataRowAction)
            ' Both values are stored as given and never changed afterwards.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As AccountExpenseEntryRow
            Get
                ' Returns the row as passed to the constructor; for deletion events it is the
                ' deleted row.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' Returns the action recorded when the event was raised.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class vueAccountExpenseWithTaxCodeRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Typed row carried by events of the second table.
        ''' </summary>
        Private eventRow As vueAccountExpenseWithTaxCodeRow
        
        ''' <summary>
        ''' Action copied from the untyped row event.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As vueAccountExpenseWithTaxCodeRow, ByVal action As System.Data.DataRowAction)
            ' Stores the row and action without checking either.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As vueAccountExpenseWithTaxCodeRow
            Get
                ' Returns the stored typed row.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' Returns the stored action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class AccountTaxCodeRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Typed tax-code row carried by the event.
        ''' </summary>
        Private eventRow As AccountTaxCodeRow
        
        ''' <summary>
        ''' Action copied from the untyped row event.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As AccountTaxCodeRow, ByVal action As System.Data.DataRowAction)
            ' Stores the row and action as given.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As AccountTaxCodeRow
            Get
                ' Returns the stored typed row.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' Returns the stored action.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
