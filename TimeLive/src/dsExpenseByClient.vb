' Wraps one result table of expense entries, with names, project, party, currency, exchange rate,
' amount and type, in a strongly typed DataSet that callers fill and then read through typed
' properties. The outer class owns a single vueAccountExpenseEntryDataTable and keeps a cached
' reference to it. That reference must be refreshed through InitVars whenever the table collection
' is rebuilt: by deserialization, by XML reading, by Clone, or by removal of a table. The table
' class in turn caches its nine DataColumn objects, and each row reads its cells through those
' cached columns. Row changes reach subscribers as vueAccountExpenseEntryRowChangeEvent objects
' that carry the typed row and the action.
Option Strict Off
Option Explicit On

<System.Serializable(), _
 System.ComponentModel.ToolboxItem(True), _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute("dsExpenseByClient"), _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public Class dsExpenseByClient
    Inherits System.Data.DataSet

    ''' <summary>
    ''' Cached typed reference to the one table in Tables. It is set by InitClass for a fresh
    ''' instance and re-read by name in InitVars after any rebuild, so it is Nothing whenever no
    ''' table with that name is present.
    ''' </summary>
    Private tablevueAccountExpenseEntry As vueAccountExpenseEntryDataTable

    ''' <summary>
    ''' Starts as IncludeSchema, so serialized output carries the schema inline. It is held here
    ''' rather than in the base class, which is why Clone copies it across explicitly.
    ''' </summary>
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        ' BeginInit and EndInit bracket the schema construction so the table is added during
        ' initialization and the DataSet settles only once, at EndInit.
        Me.BeginInit()
        Me.InitClass()
        ' One handler is shared by the table and relation collections. It only reacts to removals
        ' (see SchemaChanged), so the table added by InitClass just before does not trigger it.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The False argument stops the base class from rebuilding the schema itself; the branches
        ' below decide how the schema is restored from the serialized payload.
        MyBase.New(info, context, False)
        ' When the data arrived in binary form, the base constructor has already restored the
        ' tables, and the typed table's own serialization constructor has bound its columns. So
        ' only the outer reference is re-read, with initTable False to skip a second column
        ' lookup.
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The XML path always carries the schema as a string under the key "XmlSchema"; the rows
        ' are read from the payload later by GetSerializationData.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' With an inline schema, the schema is first parsed into a throwaway untyped DataSet, and
        ' its table is then re-hosted in a typed table so that rows created later are
        ' vueAccountExpenseEntryRow instances.
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the incoming schema has no table of that name, no typed table is added and the
            ' cached reference stays Nothing after InitVars.
            If (Not (ds.Tables("vueAccountExpenseEntry")) Is Nothing) Then
                ' The Friend constructor copies only the table-level settings; the columns arrive
                ' through the Merge below.
                MyBase.Tables.Add(New vueAccountExpenseEntryDataTable(ds.Tables("vueAccountExpenseEntry")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' Dataset-wide settings are copied from the parsed schema so the merged result matches
            ' what was serialized, including whether constraints are enforced.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the columns from the untyped table into
            ' the empty typed table of the same name, and adds any other tables the schema held.
            ' preserveChanges is False.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Columns exist only after the Merge, so the column fields are bound here and not
            ' earlier.
            Me.InitVars()
        Else
            ' Without an inline schema, the schema string is read straight into this instance.
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after a schema is in place, because the rows need existing
        ' columns to land in.
        Me.GetSerializationData(info, context)
        ' Handlers are attached after the restore is finished, so the tables added during
        ' deserialization run no InitVars of their own.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property vueAccountExpenseEntry() As vueAccountExpenseEntryDataTable
        Get
            ' It can be Nothing after deserializing a schema that lacked this table.
            Return Me.tablevueAccountExpenseEntry
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     System.ComponentModel.BrowsableAttribute(True), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            ' The base DataSet consults this when it serializes the instance, to decide whether
            ' the schema goes along with the data.
            Return Me._schemaSerializationMode
        End Get
        Set(value As System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            ' Shadows the base property only to hide it from designer serialization; it still
            ' returns the same collection.
            Return MyBase.Tables
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
        Get
            ' Hidden from designer serialization for the same reason as Tables.
            Return MyBase.Relations
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' The DataSet base class calls this when it needs a fresh typed instance to have its
        ' schema. It repeats the construction steps of the public constructor, but it does not
        ' attach the SchemaChanged handlers.
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As System.Data.DataSet
        ' The base Clone copies the schema into a new instance of this class but leaves its
        ' private fields unset. InitVars re-binds the table and its columns on the copy.
        Dim cln As dsExpenseByClient = CType(MyBase.Clone, dsExpenseByClient)
        cln.InitVars()
        ' The mode lives in a field of this class, so the clone would otherwise fall back to the
        ' default IncludeSchema.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the designer from writing the table collection out as code; the
        ' schema comes from InitClass instead.
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        ' XML reading mirrors the deserialization constructor. Inline schemas go through a scratch
        ' DataSet, and anything else is read into the existing schema.
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the table that InitClass created. Without it, adding a second table
            ' named vueAccountExpenseEntry below would fail with a duplicate name.
            Me.Reset()
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ' Here the scratch DataSet reads both schema and rows, and the Merge below carries
            ' both over.
            ds.ReadXml(reader)
            If (Not (ds.Tables("vueAccountExpenseEntry")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryDataTable(ds.Tables("vueAccountExpenseEntry")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The Merge fills the typed table with columns and rows alike; InitVars then re-binds
            ' the cached column fields.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            ' The existing typed table keeps its columns and receives the rows. InitVars still
            ' runs in case the read changed the table collection.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        ' The schema is written to memory and parsed back, which yields an XmlSchema object for
        ' the XML serialization infrastructure.
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream has to be rewound, because after the write its position is at the end and the
        ' reader would see no content.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars()
        ' The parameterless form always rebinds the table's column fields as well.
        Me.InitVars(True)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The table is looked up by name each time because the collection may have been rebuilt; a
        ' missing table makes the reference Nothing.
        Me.tablevueAccountExpenseEntry = CType(MyBase.Tables("vueAccountExpenseEntry"), vueAccountExpenseEntryDataTable)
        ' initTable is False only on the binary deserialization path, where the table has already
        ' bound its own columns.
        If (initTable = True) Then
            If (Not (Me.tablevueAccountExpenseEntry) Is Nothing) Then
                Me.tablevueAccountExpenseEntry.InitVars()
            End If
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()
        ' These values define the schema identity. The namespace set here is also what both schema
        ' provider methods publish.
        Me.DataSetName = "dsExpenseByClient"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsExpenseByClient.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        ' The table is created with all its columns (by its own constructor) before it is
        ' registered in the base collection.
        Me.tablevueAccountExpenseEntry = New vueAccountExpenseEntryDataTable()
        MyBase.Tables.Add(Me.tablevueAccountExpenseEntry)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueAccountExpenseEntry() As Boolean
        ' Returning False keeps the designer from writing the table property out as code.
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals refresh the cache, since a removed table leaves the cached reference
        ' pointing at a detached table. Additions are covered by the explicit InitVars calls after
        ' every rebuild.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        ' Builds a complex type whose only content is an xs:any restricted to this DataSet's
        ' namespace, and makes sure the full DataSet schema is in the set that was passed in. A
        ' temporary instance supplies both the namespace and the schema.
        Dim ds As dsExpenseByClient = New dsExpenseByClient()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When the set already has schemas for this namespace, each one is compared byte for byte
        ' with this schema, so an identical schema is not added twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                    ' SetLength(0) clears the second buffer before each candidate is written into
                    ' it, so bytes left from an earlier, longer candidate do not skew the
                    ' comparison.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Equal length is checked first as a cheap filter; only same-sized
                    ' serializations go on to the byte comparison.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        ' Each ReadByte advances both streams. The loop stops at the first
                        ' differing byte or when s1 reaches its end, and an empty body is enough
                        ' because the condition does all the work.
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        ' Reaching the end of s1 means every byte matched. For example, two
                        ' 900-byte schemas that agree throughout leave s1.Position at 900, so the
                        ' type is returned without adding a duplicate schema.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                ' The streams are closed on every exit, including the early Return above.
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        ' Reached when the namespace was absent or no existing schema matched byte for byte.
        xs.Add(dsSchema)
        Return type
    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub vueAccountExpenseEntryRowChangeEventHandler(ByVal sender As Object, ByVal e As vueAccountExpenseEntryRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class vueAccountExpenseEntryDataTable
        Inherits System.Data.TypedTableBase(Of vueAccountExpenseEntryRow)

        ''' <summary>
        ''' The column fields below are created by InitClass and re-bound by name in InitVars after
        ''' a clone or deserialization. A typed row reads and writes its cells through them.
        ''' </summary>
        Private columnEmployeeName As System.Data.DataColumn

        Private columnAccountExpenseName As System.Data.DataColumn

        Private columnProjectName As System.Data.DataColumn

        Private columnPartyName As System.Data.DataColumn

        Private columnAccountCurrencyId As System.Data.DataColumn

        Private columnExchangeRate As System.Data.DataColumn

        Private columnCurrencyCode As System.Data.DataColumn

        Private columnAmount As System.Data.DataColumn

        Private columnExpenseType As System.Data.DataColumn

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            ' The table name must match the key that the DataSet's InitVars looks up; otherwise
            ' the outer reference would be Nothing.
            Me.TableName = "vueAccountExpenseEntry"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Used only to re-host a table parsed from schema. It copies table-level settings, not
            ' columns or rows, and reads table.DataSet, so the source table must belong to a
            ' DataSet.
            MyBase.New()
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the source table
            ' differs from its DataSet, so in the usual case these values still follow the DataSet
            ' they join.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string names rather than as objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows from the payload; InitVars then
            ' binds the column fields to them.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property EmployeeNameColumn() As System.Data.DataColumn
            Get
                Return Me.columnEmployeeName
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property AccountExpenseNameColumn() As System.Data.DataColumn
            Get
                Return Me.columnAccountExpenseName
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ProjectNameColumn() As System.Data.DataColumn
            Get
                Return Me.columnProjectName
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PartyNameColumn() As System.Data.DataColumn
            Get
                Return Me.columnPartyName
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property AccountCurrencyIdColumn() As System.Data.DataColumn
            Get
                Return Me.columnAccountCurrencyId
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ExchangeRateColumn() As System.Data.DataColumn
            Get
                Return Me.columnExchangeRate
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CurrencyCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnCurrencyCode
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property AmountColumn() As System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ExpenseTypeColumn() As System.Data.DataColumn
            Get
                Return Me.columnExpenseType
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not been accepted yet, so it
                ' can exceed the number of live entries.
                Return Me.Rows.Count
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As vueAccountExpenseEntryRow
            Get
                ' The cast holds because NewRowFromBuilder makes every row of this table a
                ' vueAccountExpenseEntryRow. An index outside the row range throws from Rows.
                Return CType(Me.Rows(index), vueAccountExpenseEntryRow)
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event vueAccountExpenseEntryRowChanging As vueAccountExpenseEntryRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event vueAccountExpenseEntryRowChanged As vueAccountExpenseEntryRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event vueAccountExpenseEntryRowDeleting As vueAccountExpenseEntryRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event vueAccountExpenseEntryRowDeleted As vueAccountExpenseEntryRowChangeEventHandler

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddvueAccountExpenseEntryRow(ByVal row As vueAccountExpenseEntryRow)
            ' The row must come from this table's NewvueAccountExpenseEntryRow and not already be
            ' in a table; Rows.Add enforces both.
            Me.Rows.Add(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddvueAccountExpenseEntryRow(ByVal EmployeeName As String, ByVal AccountExpenseName As String, ByVal ProjectName As String, ByVal PartyName As String, ByVal AccountCurrencyId As Integer, ByVal ExchangeRate As Double, ByVal CurrencyCode As String, ByVal Amount As Double, ByVal ExpenseType As String) As vueAccountExpenseEntryRow
            ' The array order must match the column order set up in InitClass. For example, the
            ' fifth and sixth values go to AccountCurrencyId and ExchangeRate. Swapping arguments
            ' of the same type, such as ProjectName and PartyName, would silently store them in
            ' the wrong columns.
            Dim rowvueAccountExpenseEntryRow As vueAccountExpenseEntryRow = CType(Me.NewRow, vueAccountExpenseEntryRow)
            Dim columnValuesArray() As Object = New Object() {EmployeeName, AccountExpenseName, ProjectName, PartyName, AccountCurrencyId, ExchangeRate, CurrencyCode, Amount, ExpenseType}
            ' Assigning ItemArray applies each column's type and MaxLength checks. A 250-character
            ' AccountExpenseName, for instance, exceeds its limit of 200 and is rejected before
            ' the row is added.
            rowvueAccountExpenseEntryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvueAccountExpenseEntryRow)
            Return rowvueAccountExpenseEntryRow
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As System.Data.DataTable
            ' As with the DataSet, the base Clone leaves the private column fields empty, so
            ' InitVars binds them on the copy.
            Dim cln As vueAccountExpenseEntryDataTable = CType(MyBase.Clone, vueAccountExpenseEntryDataTable)
            cln.InitVars()
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' The base class calls this when it needs an empty table of the same type, for example
            ' while cloning, so the copy stays typed.
            Return New vueAccountExpenseEntryDataTable()
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            ' Columns are found by name. A column missing from a restored schema leaves its field
            ' Nothing, and the matching row property would then fail.
            Me.columnEmployeeName = MyBase.Columns("EmployeeName")
            Me.columnAccountExpenseName = MyBase.Columns("AccountExpenseName")
            Me.columnProjectName = MyBase.Columns("ProjectName")
            Me.columnPartyName = MyBase.Columns("PartyName")
            Me.columnAccountCurrencyId = MyBase.Columns("AccountCurrencyId")
            Me.columnExchangeRate = MyBase.Columns("ExchangeRate")
            Me.columnCurrencyCode = MyBase.Columns("CurrencyCode")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnExpenseType = MyBase.Columns("ExpenseType")
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            ' Columns are added in this fixed order, which is the order the value array of
            ' AddvueAccountExpenseEntryRow relies on.
            Me.columnEmployeeName = New System.Data.DataColumn("EmployeeName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeName)
            Me.columnAccountExpenseName = New System.Data.DataColumn("AccountExpenseName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountExpenseName)
            Me.columnProjectName = New System.Data.DataColumn("ProjectName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectName)
            Me.columnPartyName = New System.Data.DataColumn("PartyName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartyName)
            Me.columnAccountCurrencyId = New System.Data.DataColumn("AccountCurrencyId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountCurrencyId)
            Me.columnExchangeRate = New System.Data.DataColumn("ExchangeRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchangeRate)
            Me.columnCurrencyCode = New System.Data.DataColumn("CurrencyCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyCode)
            Me.columnAmount = New System.Data.DataColumn("Amount", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnExpenseType = New System.Data.DataColumn("ExpenseType", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpenseType)
            ' EmployeeName is read-only, so once a row is in the table its value can no longer be
            ' changed through the row.
            Me.columnEmployeeName.ReadOnly = True
            Me.columnEmployeeName.MaxLength = 301
            ' AccountExpenseName and Amount reject DBNull. That is why their row getters have no
            ' DBNull handling and why there are no Is/Set…Null methods for them.
            Me.columnAccountExpenseName.AllowDBNull = False
            Me.columnAccountExpenseName.MaxLength = 200
            ' MaxLength limits apply only to the string columns; the numeric columns carry no
            ' length limit.
            Me.columnProjectName.MaxLength = 100
            Me.columnPartyName.MaxLength = 400
            Me.columnCurrencyCode.MaxLength = 10
            Me.columnAmount.AllowDBNull = False
            Me.columnExpenseType.MaxLength = 100
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewvueAccountExpenseEntryRow() As vueAccountExpenseEntryRow
            ' NewRow returns a typed row because NewRowFromBuilder is overridden below. The row
            ' stays detached until it is added.
            Return CType(Me.NewRow, vueAccountExpenseEntryRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' Every row built for this table, whether new, loaded or merged, passes through here,
            ' so all of them are vueAccountExpenseEntryRow.
            Return New vueAccountExpenseEntryRow(builder)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type the table holds.
            Return GetType(vueAccountExpenseEntryRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base handler runs first so untyped DataTable subscribers see the change before
            ' the typed event. The typed event is raised only when it has subscribers, which
            ' avoids allocating event arguments otherwise.
            MyBase.OnRowChanged(e)
            If (Not (Me.vueAccountExpenseEntryRowChangedEvent) Is Nothing) Then
                RaiseEvent vueAccountExpenseEntryRowChanged(Me, New vueAccountExpenseEntryRowChangeEvent(CType(e.Row, vueAccountExpenseEntryRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Same pattern before a change is committed; an exception thrown by a typed subscriber
            ' here reaches the code making the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.vueAccountExpenseEntryRowChangingEvent) Is Nothing) Then
                RaiseEvent vueAccountExpenseEntryRowChanging(Me, New vueAccountExpenseEntryRowChangeEvent(CType(e.Row, vueAccountExpenseEntryRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised after deletion; the row passed along is in the Deleted state, so reading its
            ' current values fails.
            MyBase.OnRowDeleted(e)
            If (Not (Me.vueAccountExpenseEntryRowDeletedEvent) Is Nothing) Then
                RaiseEvent vueAccountExpenseEntryRowDeleted(Me, New vueAccountExpenseEntryRowChangeEvent(CType(e.Row, vueAccountExpenseEntryRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised before deletion, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.vueAccountExpenseEntryRowDeletingEvent) Is Nothing) Then
                RaiseEvent vueAccountExpenseEntryRowDeleting(Me, New vueAccountExpenseEntryRowChangeEvent(CType(e.Row, vueAccountExpenseEntryRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemovevueAccountExpenseEntryRow(ByVal row As vueAccountExpenseEntryRow)
            ' Rows.Remove detaches the row outright instead of marking it Deleted, so no change
            ' record is kept for it.
            Me.Rows.Remove(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Describes the table for XML serialization as a schema section followed by a diffgram
            ' section. Two fixed attributes name the DataSet namespace and this table type, and
            ' the DataSet schema is added to the set unless an identical one is already there.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsExpenseByClient = New dsExpenseByClient()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The first wildcard, for the XML Schema namespace, may appear any number of times,
            ' including zero.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram wildcard must appear at least once, with MaxOccurs left at its default.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace is taken from a new DataSet instance, so it always matches the one set
            ' in the DataSet's InitClass.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "vueAccountExpenseEntryDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The same duplicate check as in GetTypedDataSetSchema: a schema that matches byte for
            ' byte ends the search early.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Both streams advance together, and the loop stops at the first
                            ' differing byte or at the end of s1.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when no identical schema was found for the namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vueAccountExpenseEntryRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' The owning table is cached once so each property reaches its column without a lookup by
        ''' name.
        ''' </summary>
        Private tablevueAccountExpenseEntry As vueAccountExpenseEntryDataTable

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder comes from the typed table through NewRowFromBuilder, so this cast holds
            ' for every row the table creates.
            Me.tablevueAccountExpenseEntry = CType(Me.Table, vueAccountExpenseEntryDataTable)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property EmployeeName() As String
            Get
                Try
                    ' A DBNull cell cannot be cast to String and throws InvalidCastException,
                    ' which is rethrown as a StrongTypingException naming the column. Callers
                    ' should check IsEmployeeNameNull first.
                    Return CType(Me(Me.tablevueAccountExpenseEntry.EmployeeNameColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'EmployeeName' in table 'vueAccountExpenseEntry' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(value As String)
                ' The column is read-only, so this assignment fails once the row belongs to the
                ' table.
                Me(Me.tablevueAccountExpenseEntry.EmployeeNameColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AccountExpenseName() As String
            Get
                ' There is no DBNull handling because the column rejects DBNull. If the cell does
                ' hold DBNull, for example in a new row not yet filled, the cast error reaches the
                ' caller unwrapped.
                Return CType(Me(Me.tablevueAccountExpenseEntry.AccountExpenseNameColumn), String)
            End Get
            Set(value As String)
                Me(Me.tablevueAccountExpenseEntry.AccountExpenseNameColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ProjectName() As String
            Get
                Try
                    ' Same pattern as EmployeeName: check IsProjectNameNull before reading a cell
                    ' that may be empty.
                    Return CType(Me(Me.tablevueAccountExpenseEntry.ProjectNameColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ProjectName' in table 'vueAccountExpenseEntry' is DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablevueAccountExpenseEntry.ProjectNameColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PartyName() As String
            Get
                Try
                    ' Check IsPartyNameNull first; a DBNull cell surfaces as a
                    ' StrongTypingException.
                    Return CType(Me(Me.tablevueAccountExpenseEntry.PartyNameColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'PartyName' in table 'vueAccountExpenseEntry' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablevueAccountExpenseEntry.PartyNameColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AccountCurrencyId() As Integer
            Get
                Try
                    ' An Integer cannot represent DBNull, so an empty cell throws rather than
                    ' returning 0; use IsAccountCurrencyIdNull to tell the two apart.
                    Return CType(Me(Me.tablevueAccountExpenseEntry.AccountCurrencyIdColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'AccountCurrencyId' in table 'vueAccountExpenseEntry' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tablevueAccountExpenseEntry.AccountCurrencyIdColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ExchangeRate() As Double
            Get
                Try
                    ' Likewise, an empty rate throws instead of yielding 0.0; IsExchangeRateNull
                    ' distinguishes a missing rate from a zero one.
                    Return CType(Me(Me.tablevueAccountExpenseEntry.ExchangeRateColumn), Double)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ExchangeRate' in table 'vueAccountExpenseEntry' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(value As Double)
                Me(Me.tablevueAccountExpenseEntry.ExchangeRateColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CurrencyCode() As String
            Get
                Try
                    ' Check IsCurrencyCodeNull first. Assigned codes longer than 10 characters are
                    ' rejected by the column's MaxLength.
                    Return CType(Me(Me.tablevueAccountExpenseEntry.CurrencyCodeColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'CurrencyCode' in table 'vueAccountExpenseEntry' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablevueAccountExpenseEntry.CurrencyCodeColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Amount() As Double
            Get
                ' Amount rejects DBNull, so there is no wrapper here; a DBNull in an unfilled new
                ' row still surfaces as a plain cast error.
                Return CType(Me(Me.tablevueAccountExpenseEntry.AmountColumn), Double)
            End Get
            Set(value As Double)
                Me(Me.tablevueAccountExpenseEntry.AmountColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ExpenseType() As String
            Get
                Try
                    ' Check IsExpenseTypeNull first; a DBNull cell surfaces as a
                    ' StrongTypingException.
                    Return CType(Me(Me.tablevueAccountExpenseEntry.ExpenseTypeColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ExpenseType' in table 'vueAccountExpenseEntry' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablevueAccountExpenseEntry.ExpenseTypeColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsEmployeeNameNull() As Boolean
            ' Reports whether the cell holds DBNull, which is the only safe test before reading
            ' the EmployeeName property.
            Return Me.IsNull(Me.tablevueAccountExpenseEntry.EmployeeNameColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetEmployeeNameNull()
            ' Stores DBNull rather than an empty string. Because the column is read-only, this too
            ' fails once the row is in the table.
            Me(Me.tablevueAccountExpenseEntry.EmployeeNameColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsProjectNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntry.ProjectNameColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetProjectNameNull()
            ' After this call the ProjectName getter throws until a value is assigned again.
            Me(Me.tablevueAccountExpenseEntry.ProjectNameColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPartyNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntry.PartyNameColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPartyNameNull()
            ' After this call the PartyName getter throws until a value is assigned again.
            Me(Me.tablevueAccountExpenseEntry.PartyNameColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsAccountCurrencyIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntry.AccountCurrencyIdColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetAccountCurrencyIdNull()
            ' Clears the currency id; the Integer getter then throws instead of returning 0.
            Me(Me.tablevueAccountExpenseEntry.AccountCurrencyIdColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsExchangeRateNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntry.ExchangeRateColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetExchangeRateNull()
            ' Clears the rate; the Double getter then throws instead of returning 0.0.
            Me(Me.tablevueAccountExpenseEntry.ExchangeRateColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntry.CurrencyCodeColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetCurrencyCodeNull()
            ' After this call the CurrencyCode getter throws until a value is assigned again.
            Me(Me.tablevueAccountExpenseEntry.CurrencyCodeColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsExpenseTypeNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountExpenseEntry.ExpenseTypeColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetExpenseTypeNull()
            ' After this call the ExpenseType getter throws until a value is assigned again.
            Me(Me.tablevueAccountExpenseEntry.ExpenseTypeColumn) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class vueAccountExpenseEntryRowChangeEvent
        Inherits System.EventArgs

        ''' <summary>
        ''' The typed row involved in the change, handed on unchanged from the
        ''' DataRowChangeEventArgs.
        ''' </summary>
        Private eventRow As vueAccountExpenseEntryRow

        ''' <summary>
        ''' The action reported by the base event, such as Add, Change or Delete, which lets one
        ''' handler tell the cases apart.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As vueAccountExpenseEntryRow, ByVal action As System.Data.DataRowAction)
            MyBase.New()
            ' Both values are fixed at construction; the read-only properties below expose them
            ' without any copying.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As vueAccountExpenseEntryRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
