Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AccountPageSecuritySiteMap"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AccountPageSecuritySiteMap
    Inherits Global.System.Data.DataSet

    Private tableSystemSecurityCategoryPage As SystemSecurityCategoryPageDataTable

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
            If (Not (ds.Tables("SystemSecurityCategoryPage")) Is Nothing) Then
                MyBase.Tables.Add(New SystemSecurityCategoryPageDataTable(ds.Tables("SystemSecurityCategoryPage")))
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
    Public ReadOnly Property SystemSecurityCategoryPage() As SystemSecurityCategoryPageDataTable
        Get
            Return Me.tableSystemSecurityCategoryPage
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
        Dim cln As AccountPageSecuritySiteMap = CType(MyBase.Clone,AccountPageSecuritySiteMap)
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
        Me.tableSystemSecurityCategoryPage = CType(MyBase.Tables("SystemSecurityCategoryPage"),SystemSecurityCategoryPageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemSecurityCategoryPage) Is Nothing) Then
                Me.tableSystemSecurityCategoryPage.InitVars
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "AccountPageSecuritySiteMap"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AccountPageSecuritySiteMap.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSystemSecurityCategoryPage = New SystemSecurityCategoryPageDataTable()
        MyBase.Tables.Add(Me.tableSystemSecurityCategoryPage)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SystemSecurityCategoryPageRowChangeEventHandler(ByVal sender As Object, ByVal e As SystemSecurityCategoryPageRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class SystemSecurityCategoryPageDataTable
        Inherits Global.System.Data.TypedTableBase(Of SystemSecurityCategoryPageRow)

        Private columnSystemSecurityCategoryPageId As Global.System.Data.DataColumn

        Private columnSystemSecurityCategoryId As Global.System.Data.DataColumn

        Private columnSequenceNumber As Global.System.Data.DataColumn

        Private columnFolder As Global.System.Data.DataColumn

        Private columnSystemCategoryPage As Global.System.Data.DataColumn

        Private columnSystemCategoryPageDescription As Global.System.Data.DataColumn

        Private columnParentSystemSecurityCateogoryPageId As Global.System.Data.DataColumn

        Private columnIsSiteMapPage As Global.System.Data.DataColumn

        Private columnIsCustomizeable As Global.System.Data.DataColumn

        Private columnIsAllowAdd As Global.System.Data.DataColumn

        Private columnIsAllowEdit As Global.System.Data.DataColumn

        Private columnIsAllowDelete As Global.System.Data.DataColumn

        Private columnIsAllowList As Global.System.Data.DataColumn

        Private columnIsShowDataOptions As Global.System.Data.DataColumn

        Private columnIsShowTillOptions As Global.System.Data.DataColumn

        Private columnIsSystemPage As Global.System.Data.DataColumn

        Private columnControlLevelPermission As Global.System.Data.DataColumn

        Private columnNotShowInPermission As Global.System.Data.DataColumn

        Private columnSystemFeatureId As Global.System.Data.DataColumn

        Private columnParentFolder As Global.System.Data.DataColumn

        Private columnParentSystemCategoryPage As Global.System.Data.DataColumn

        Private columnParentSystemCategoryPageDescription As Global.System.Data.DataColumn

        Private columnParentIsSiteMapPage As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SystemSecurityCategoryPage"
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
        Public ReadOnly Property SystemSecurityCategoryPageIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemSecurityCategoryPageId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemSecurityCategoryIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemSecurityCategoryId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SequenceNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSequenceNumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolder
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemCategoryPageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemCategoryPage
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemCategoryPageDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemCategoryPageDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ParentSystemSecurityCateogoryPageIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentSystemSecurityCateogoryPageId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsSiteMapPageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSiteMapPage
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsCustomizeableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCustomizeable
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsAllowAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAllowAdd
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsAllowEditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAllowEdit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsAllowDeleteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAllowDelete
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsAllowListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAllowList
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsShowDataOptionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsShowDataOptions
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsShowTillOptionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsShowTillOptions
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsSystemPageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSystemPage
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ControlLevelPermissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlLevelPermission
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NotShowInPermissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotShowInPermission
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemFeatureIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemFeatureId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ParentFolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentFolder
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ParentSystemCategoryPageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentSystemCategoryPage
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ParentSystemCategoryPageDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentSystemCategoryPageDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ParentIsSiteMapPageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentIsSiteMapPage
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SystemSecurityCategoryPageRow
            Get
                Return CType(Me.Rows(index),SystemSecurityCategoryPageRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SystemSecurityCategoryPageRowChanging As SystemSecurityCategoryPageRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SystemSecurityCategoryPageRowChanged As SystemSecurityCategoryPageRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SystemSecurityCategoryPageRowDeleting As SystemSecurityCategoryPageRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SystemSecurityCategoryPageRowDeleted As SystemSecurityCategoryPageRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSystemSecurityCategoryPageRow(ByVal row As SystemSecurityCategoryPageRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SystemSecurityCategoryPageDataTable = CType(MyBase.Clone,SystemSecurityCategoryPageDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SystemSecurityCategoryPageDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSystemSecurityCategoryPageId = MyBase.Columns("SystemSecurityCategoryPageId")
            Me.columnSystemSecurityCategoryId = MyBase.Columns("SystemSecurityCategoryId")
            Me.columnSequenceNumber = MyBase.Columns("SequenceNumber")
            Me.columnFolder = MyBase.Columns("Folder")
            Me.columnSystemCategoryPage = MyBase.Columns("SystemCategoryPage")
            Me.columnSystemCategoryPageDescription = MyBase.Columns("SystemCategoryPageDescription")
            Me.columnParentSystemSecurityCateogoryPageId = MyBase.Columns("ParentSystemSecurityCateogoryPageId")
            Me.columnIsSiteMapPage = MyBase.Columns("IsSiteMapPage")
            Me.columnIsCustomizeable = MyBase.Columns("IsCustomizeable")
            Me.columnIsAllowAdd = MyBase.Columns("IsAllowAdd")
            Me.columnIsAllowEdit = MyBase.Columns("IsAllowEdit")
            Me.columnIsAllowDelete = MyBase.Columns("IsAllowDelete")
            Me.columnIsAllowList = MyBase.Columns("IsAllowList")
            Me.columnIsShowDataOptions = MyBase.Columns("IsShowDataOptions")
            Me.columnIsShowTillOptions = MyBase.Columns("IsShowTillOptions")
            Me.columnIsSystemPage = MyBase.Columns("IsSystemPage")
            Me.columnControlLevelPermission = MyBase.Columns("ControlLevelPermission")
            Me.columnNotShowInPermission = MyBase.Columns("NotShowInPermission")
            Me.columnSystemFeatureId = MyBase.Columns("SystemFeatureId")
            Me.columnParentFolder = MyBase.Columns("ParentFolder")
            Me.columnParentSystemCategoryPage = MyBase.Columns("ParentSystemCategoryPage")
            Me.columnParentSystemCategoryPageDescription = MyBase.Columns("ParentSystemCategoryPageDescription")
            Me.columnParentIsSiteMapPage = MyBase.Columns("ParentIsSiteMapPage")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSystemSecurityCategoryPageId = New Global.System.Data.DataColumn("SystemSecurityCategoryPageId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemSecurityCategoryPageId)
            Me.columnSystemSecurityCategoryId = New Global.System.Data.DataColumn("SystemSecurityCategoryId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemSecurityCategoryId)
            Me.columnSequenceNumber = New Global.System.Data.DataColumn("SequenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequenceNumber)
            Me.columnFolder = New Global.System.Data.DataColumn("Folder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolder)
            Me.columnSystemCategoryPage = New Global.System.Data.DataColumn("SystemCategoryPage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemCategoryPage)
            Me.columnSystemCategoryPageDescription = New Global.System.Data.DataColumn("SystemCategoryPageDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemCategoryPageDescription)
            Me.columnParentSystemSecurityCateogoryPageId = New Global.System.Data.DataColumn("ParentSystemSecurityCateogoryPageId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentSystemSecurityCateogoryPageId)
            Me.columnIsSiteMapPage = New Global.System.Data.DataColumn("IsSiteMapPage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSiteMapPage)
            Me.columnIsCustomizeable = New Global.System.Data.DataColumn("IsCustomizeable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCustomizeable)
            Me.columnIsAllowAdd = New Global.System.Data.DataColumn("IsAllowAdd", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowAdd)
            Me.columnIsAllowEdit = New Global.System.Data.DataColumn("IsAllowEdit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowEdit)
            Me.columnIsAllowDelete = New Global.System.Data.DataColumn("IsAllowDelete", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowDelete)
            Me.columnIsAllowList = New Global.System.Data.DataColumn("IsAllowList", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowList)
            Me.columnIsShowDataOptions = New Global.System.Data.DataColumn("IsShowDataOptions", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsShowDataOptions)
            Me.columnIsShowTillOptions = New Global.System.Data.DataColumn("IsShowTillOptions", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsShowTillOptions)
            Me.columnIsSystemPage = New Global.System.Data.DataColumn("IsSystemPage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSystemPage)
            Me.columnControlLevelPermission = New Global.System.Data.DataColumn("ControlLevelPermission", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlLevelPermission)
            Me.columnNotShowInPermission = New Global.System.Data.DataColumn("NotShowInPermission", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotShowInPermission)
            Me.columnSystemFeatureId = New Global.System.Data.DataColumn("SystemFeatureId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemFeatureId)
            Me.columnParentFolder = New Global.System.Data.DataColumn("ParentFolder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentFolder)
            Me.columnParentSystemCategoryPage = New Global.System.Data.DataColumn("ParentSystemCategoryPage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentSystemCategoryPage)
            Me.columnParentSystemCategoryPageDescription = New Global.System.Data.DataColumn("ParentSystemCategoryPageDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentSystemCategoryPageDescription)
            Me.columnParentIsSiteMapPage = New Global.System.Data.DataColumn("ParentIsSiteMapPage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentIsSiteMapPage)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSystemSecurityCategoryPageRow() As SystemSecurityCategoryPageRow
            Return CType(Me.NewRow,SystemSecurityCategoryPageRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SystemSecurityCategoryPageRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SystemSecurityCategoryPageRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SystemSecurityCategoryPageRowChanged(Me, New SystemSecurityCategoryPageRowChangeEvent(CType(e.Row,SystemSecurityCategoryPageRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SystemSecurityCategoryPageRowChanging(Me, New SystemSecurityCategoryPageRowChangeEvent(CType(e.Row,SystemSecurityCategoryPageRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SystemSecurityCategoryPageRowDeleted(Me, New SystemSecurityCategoryPageRowChangeEvent(CType(e.Row,SystemSecurityCategoryPageRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SystemSecurityCategoryPageRowDeleting(Me, New SystemSecurityCategoryPageRowChangeEvent(CType(e.Row,SystemSecurityCategoryPageRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSystemSecurityCategoryPageRow(ByVal row As SystemSecurityCategoryPageRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SystemSecurityCategoryPageRow
        Inherits Global.System.Data.DataRow

        Private tableSystemSecurityCategoryPage As SystemSecurityCategoryPageDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSystemSecurityCategoryPage = CType(Me.Table,SystemSecurityCategoryPageDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemSecurityCategoryPageId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.SystemSecurityCategoryPageIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemSecurityCategoryPageId' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.SystemSecurityCategoryPageIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemSecurityCategoryId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.SystemSecurityCategoryIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemSecurityCategoryId' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.SystemSecurityCategoryIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SequenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.SequenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SequenceNumber' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.SequenceNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Folder() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.FolderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Folder' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.FolderColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemCategoryPage() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.SystemCategoryPageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemCategoryPage' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.SystemCategoryPageColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemCategoryPageDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.SystemCategoryPageDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemCategoryPageDescription' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.SystemCategoryPageDescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParentSystemSecurityCateogoryPageId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.ParentSystemSecurityCateogoryPageIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentSystemSecurityCateogoryPageId' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.ParentSystemSecurityCateogoryPageIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsSiteMapPage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.IsSiteMapPageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsSiteMapPage' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.IsSiteMapPageColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsCustomizeable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.IsCustomizeableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCustomizeable' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.IsCustomizeableColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsAllowAdd() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.IsAllowAddColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowAdd' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.IsAllowAddColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsAllowEdit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.IsAllowEditColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowEdit' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.IsAllowEditColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsAllowDelete() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.IsAllowDeleteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowDelete' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.IsAllowDeleteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsAllowList() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.IsAllowListColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowList' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.IsAllowListColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsShowDataOptions() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.IsShowDataOptionsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsShowDataOptions' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.IsShowDataOptionsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsShowTillOptions() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.IsShowTillOptionsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsShowTillOptions' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.IsShowTillOptionsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsSystemPage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.IsSystemPageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsSystemPage' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.IsSystemPageColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ControlLevelPermission() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.ControlLevelPermissionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlLevelPermission' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.ControlLevelPermissionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NotShowInPermission() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.NotShowInPermissionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotShowInPermission' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.NotShowInPermissionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemFeatureId() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.SystemFeatureIdColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemFeatureId' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.SystemFeatureIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParentFolder() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.ParentFolderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentFolder' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.ParentFolderColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParentSystemCategoryPage() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.ParentSystemCategoryPageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentSystemCategoryPage' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.ParentSystemCategoryPageColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParentSystemCategoryPageDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.ParentSystemCategoryPageDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentSystemCategoryPageDescription' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.ParentSystemCategoryPageDescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParentIsSiteMapPage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemSecurityCategoryPage.ParentIsSiteMapPageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentIsSiteMapPage' in table 'SystemSecurityCategoryPage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemSecurityCategoryPage.ParentIsSiteMapPageColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class SystemSecurityCategoryPageRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SystemSecurityCategoryPageRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As SystemSecurityCategoryPageRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As SystemSecurityCategoryPageRow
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
