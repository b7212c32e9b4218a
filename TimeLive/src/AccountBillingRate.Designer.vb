Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AccountBillingRate"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AccountBillingRate
    Inherits Global.System.Data.DataSet
    
    Private tableAccountBillingRate As AccountBillingRateDataTable
    
    Private tablevueAccountBillingRate As vueAccountBillingRateDataTable
    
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _AccountBillingRate() As AccountBillingRateDataTable
        Get
            Return Me.tableAccountBillingRate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountBillingRate() As vueAccountBillingRateDataTable
        Get
            Return Me.tablevueAccountBillingRate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As AccountBillingRate = CType(MyBase.Clone,AccountBillingRate)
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
        Me.tableAccountBillingRate = CType(MyBase.Tables("AccountBillingRate"),AccountBillingRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountBillingRate) Is Nothing) Then
                Me.tableAccountBillingRate.InitVars
            End If
        End If
        Me.tablevueAccountBillingRate = CType(MyBase.Tables("vueAccountBillingRate"),vueAccountBillingRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountBillingRate) Is Nothing) Then
                Me.tablevueAccountBillingRate.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "AccountBillingRate"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AccountBillingRate.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAccountBillingRate = New AccountBillingRateDataTable()
        MyBase.Tables.Add(Me.tableAccountBillingRate)
        Me.tablevueAccountBillingRate = New vueAccountBillingRateDataTable()
        MyBase.Tables.Add(Me.tablevueAccountBillingRate)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountBillingRateRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountBillingRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub vueAccountBillingRateRowChangeEventHandler(ByVal sender As Object, ByVal e As vueAccountBillingRateRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class AccountBillingRateDataTable
        Inherits Global.System.Data.TypedTableBase(Of AccountBillingRateRow)
        
        Private columnAccountBillingRateId As Global.System.Data.DataColumn
        
        Private columnAccountId As Global.System.Data.DataColumn
        
        Private columnSystemBillingRateTypeId As Global.System.Data.DataColumn
        
        Private columnAccountProjectEmployeeId As Global.System.Data.DataColumn
        
        Private columnAccountProjectRoleId As Global.System.Data.DataColumn
        
        Private columnBillingRate As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnEndDate As Global.System.Data.DataColumn
        
        Private columnAccountEmployeeId As Global.System.Data.DataColumn
        
        Private columnAccountProjectTaskId As Global.System.Data.DataColumn
        
        Private columnAccountWorkTypeId As Global.System.Data.DataColumn
        
        Private columnEmployeeRate As Global.System.Data.DataColumn
        
        Private columnBillingRateCurrencyId As Global.System.Data.DataColumn
        
        Private columnEmployeeRateCurrencyId As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AccountBillingRate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountBillingRateIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountBillingRateId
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
        Public ReadOnly Property SystemBillingRateTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemBillingRateTypeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountProjectEmployeeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountProjectEmployeeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountProjectRoleIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountProjectRoleId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillingRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountEmployeeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountEmployeeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountProjectTaskIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountProjectTaskId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountWorkTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountWorkTypeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillingRateCurrencyIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingRateCurrencyId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeRateCurrencyIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeRateCurrencyId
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AccountBillingRateRow
            Get
                Return CType(Me.Rows(index),AccountBillingRateRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountBillingRateRowChanging As AccountBillingRateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountBillingRateRowChanged As AccountBillingRateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountBillingRateRowDeleting As AccountBillingRateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountBillingRateRowDeleted As AccountBillingRateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAccountBillingRateRow(ByVal row As AccountBillingRateRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAccountBillingRateId(ByVal AccountBillingRateId As Integer) As AccountBillingRateRow
            Return CType(Me.Rows.Find(New Object() {AccountBillingRateId}),AccountBillingRateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AccountBillingRateDataTable = CType(MyBase.Clone,AccountBillingRateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AccountBillingRateDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAccountBillingRateId = MyBase.Columns("AccountBillingRateId")
            Me.columnAccountId = MyBase.Columns("AccountId")
            Me.columnSystemBillingRateTypeId = MyBase.Columns("SystemBillingRateTypeId")
            Me.columnAccountProjectEmployeeId = MyBase.Columns("AccountProjectEmployeeId")
            Me.columnAccountProjectRoleId = MyBase.Columns("AccountProjectRoleId")
            Me.columnBillingRate = MyBase.Columns("BillingRate")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnEndDate = MyBase.Columns("EndDate")
            Me.columnAccountEmployeeId = MyBase.Columns("AccountEmployeeId")
            Me.columnAccountProjectTaskId = MyBase.Columns("AccountProjectTaskId")
            Me.columnAccountWorkTypeId = MyBase.Columns("AccountWorkTypeId")
            Me.columnEmployeeRate = MyBase.Columns("EmployeeRate")
            Me.columnBillingRateCurrencyId = MyBase.Columns("BillingRateCurrencyId")
            Me.columnEmployeeRateCurrencyId = MyBase.Columns("EmployeeRateCurrencyId")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAccountBillingRateId = New Global.System.Data.DataColumn("AccountBillingRateId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountBillingRateId)
            Me.columnAccountId = New Global.System.Data.DataColumn("AccountId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountId)
            Me.columnSystemBillingRateTypeId = New Global.System.Data.DataColumn("SystemBillingRateTypeId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemBillingRateTypeId)
            Me.columnAccountProjectEmployeeId = New Global.System.Data.DataColumn("AccountProjectEmployeeId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountProjectEmployeeId)
            Me.columnAccountProjectRoleId = New Global.System.Data.DataColumn("AccountProjectRoleId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountProjectRoleId)
            Me.columnBillingRate = New Global.System.Data.DataColumn("BillingRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingRate)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnEndDate = New Global.System.Data.DataColumn("EndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDate)
            Me.columnAccountEmployeeId = New Global.System.Data.DataColumn("AccountEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountEmployeeId)
            Me.columnAccountProjectTaskId = New Global.System.Data.DataColumn("AccountProjectTaskId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountProjectTaskId)
            Me.columnAccountWorkTypeId = New Global.System.Data.DataColumn("AccountWorkTypeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountWorkTypeId)
            Me.columnEmployeeRate = New Global.System.Data.DataColumn("EmployeeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeRate)
            Me.columnBillingRateCurrencyId = New Global.System.Data.DataColumn("BillingRateCurrencyId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingRateCurrencyId)
            Me.columnEmployeeRateCurrencyId = New Global.System.Data.DataColumn("EmployeeRateCurrencyId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeRateCurrencyId)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAccountBillingRateId}, true))
            Me.columnAccountBillingRateId.AutoIncrement = true
            Me.columnAccountBillingRateId.AutoIncrementSeed = -1
            Me.columnAccountBillingRateId.AutoIncrementStep = -1
            Me.columnAccountBillingRateId.AllowDBNull = false
            Me.columnAccountBillingRateId.ReadOnly = true
            Me.columnAccountBillingRateId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAccountBillingRateRow() As AccountBillingRateRow
            Return CType(Me.NewRow,AccountBillingRateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AccountBillingRateRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AccountBillingRateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AccountBillingRateRowChanged(Me, New AccountBillingRateRowChangeEvent(CType(e.Row,AccountBillingRateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AccountBillingRateRowChanging(Me, New AccountBillingRateRowChangeEvent(CType(e.Row,AccountBillingRateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AccountBillingRateRowDeleted(Me, New AccountBillingRateRowChangeEvent(CType(e.Row,AccountBillingRateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AccountBillingRateRowDeleting(Me, New AccountBillingRateRowChangeEvent(CType(e.Row,AccountBillingRateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAccountBillingRateRow(ByVal row As AccountBillingRateRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class vueAccountBillingRateDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueAccountBillingRateRow)
        
        Private columnAccountBillingRateId As Global.System.Data.DataColumn
        
        Private columnAccountId As Global.System.Data.DataColumn
        
        Private columnSystemBillingRateTypeId As Global.System.Data.DataColumn
        
        Private columnAccountProjectEmployeeId As Global.System.Data.DataColumn
        
        Private columnAccountProjectRoleId As Global.System.Data.DataColumn
        
        Private columnBillingRate As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnEndDate As Global.System.Data.DataColumn
        
        Private columnAccountEmployeeId As Global.System.Data.DataColumn
        
        Private columnAccountProjectTaskId As Global.System.Data.DataColumn
        
        Private columnAccountWorkTypeId As Global.System.Data.DataColumn
        
        Private columnEmployeeRate As Global.System.Data.DataColumn
        
        Private columnBillingRateCurrencyId As Global.System.Data.DataColumn
        
        Private columnEmployeeRateCurrencyId As Global.System.Data.DataColumn
        
        Private columnBillingRateCurrencyCode As Global.System.Data.DataColumn
        
        Private columnEmployeeRateCurrencyCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vueAccountBillingRate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountBillingRateIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountBillingRateId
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
        Public ReadOnly Property SystemBillingRateTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemBillingRateTypeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountProjectEmployeeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountProjectEmployeeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountProjectRoleIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountProjectRoleId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillingRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountEmployeeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountEmployeeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountProjectTaskIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountProjectTaskId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountWorkTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountWorkTypeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillingRateCurrencyIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingRateCurrencyId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeRateCurrencyIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeRateCurrencyId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillingRateCurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingRateCurrencyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeRateCurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeRateCurrencyCode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vueAccountBillingRateRow
            Get
                Return CType(Me.Rows(index),vueAccountBillingRateRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountBillingRateRowChanging As vueAccountBillingRateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountBillingRateRowChanged As vueAccountBillingRateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountBillingRateRowDeleting As vueAccountBillingRateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountBillingRateRowDeleted As vueAccountBillingRateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvueAccountBillingRateRow(ByVal row As vueAccountBillingRateRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vueAccountBillingRateDataTable = CType(MyBase.Clone,vueAccountBillingRateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vueAccountBillingRateDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAccountBillingRateId = MyBase.Columns("AccountBillingRateId")
            Me.columnAccountId = MyBase.Columns("AccountId")
            Me.columnSystemBillingRateTypeId = MyBase.Columns("SystemBillingRateTypeId")
            Me.columnAccountProjectEmployeeId = MyBase.Columns("AccountProjectEmployeeId")
            Me.columnAccountProjectRoleId = MyBase.Columns("AccountProjectRoleId")
            Me.columnBillingRate = MyBase.Columns("BillingRate")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnEndDate = MyBase.Columns("EndDate")
            Me.columnAccountEmployeeId = MyBase.Columns("AccountEmployeeId")
            Me.columnAccountProjectTaskId = MyBase.Columns("AccountProjectTaskId")
            Me.columnAccountWorkTypeId = MyBase.Columns("AccountWorkTypeId")
            Me.columnEmployeeRate = MyBase.Columns("EmployeeRate")
            Me.columnBillingRateCurrencyId = MyBase.Columns("BillingRateCurrencyId")
            Me.columnEmployeeRateCurrencyId = MyBase.Columns("EmployeeRateCurrencyId")
            Me.columnBillingRateCurrencyCode = MyBase.Columns("BillingRateCurrencyCode")
            Me.columnEmployeeRateCurrencyCode = MyBase.Columns("EmployeeRateCurrencyCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAccountBillingRateId = New Global.System.Data.DataColumn("AccountBillingRateId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountBillingRateId)
            Me.columnAccountId = New Global.System.Data.DataColumn("AccountId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountId)
            Me.columnSystemBillingRateTypeId = New Global.System.Data.DataColumn("SystemBillingRateTypeId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemBillingRateTypeId)
            Me.columnAccountProjectEmployeeId = New Global.System.Data.DataColumn("AccountProjectEmployeeId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountProjectEmployeeId)
            Me.columnAccountProjectRoleId = New Global.System.Data.DataColumn("AccountProjectRoleId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountProjectRoleId)
            Me.columnBillingRate = New Global.System.Data.DataColumn("BillingRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingRate)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnEndDate = New Global.System.Data.DataColumn("EndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDate)
            Me.columnAccountEmployeeId = New Global.System.Data.DataColumn("AccountEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountEmployeeId)
            Me.columnAccountProjectTaskId = New Global.System.Data.DataColumn("AccountProjectTaskId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountProjectTaskId)
            Me.columnAccountWorkTypeId = New Global.System.Data.DataColumn("AccountWorkTypeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountWorkTypeId)
            Me.columnEmployeeRate = New Global.System.Data.DataColumn("EmployeeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeRate)
            Me.columnBillingRateCurrencyId = New Global.System.Data.DataColumn("BillingRateCurrencyId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingRateCurrencyId)
            Me.columnEmployeeRateCurrencyId = New Global.System.Data.DataColumn("EmployeeRateCurrencyId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeRateCurrencyId)
            Me.columnBillingRateCurrencyCode = New Global.System.Data.DataColumn("BillingRateCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingRateCurrencyCode)
            Me.columnEmployeeRateCurrencyCode = New Global.System.Data.DataColumn("EmployeeRateCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeRateCurrencyCode)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvueAccountBillingRateRow() As vueAccountBillingRateRow
            Return CType(Me.NewRow,vueAccountBillingRateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vueAccountBillingRateRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vueAccountBillingRateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vueAccountBillingRateRowChanged(Me, New vueAccountBillingRateRowChangeEvent(CType(e.Row,vueAccountBillingRateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vueAccountBillingRateRowChanging(Me, New vueAccountBillingRateRowChangeEvent(CType(e.Row,vueAccountBillingRateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vueAccountBillingRateRowDeleted(Me, New vueAccountBillingRateRowChangeEvent(CType(e.Row,vueAccountBillingRateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vueAccountBillingRateRowDeleting(Me, New vueAccountBillingRateRowChangeEvent(CType(e.Row,vueAccountBillingRateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevueAccountBillingRateRow(ByVal row As vueAccountBillingRateRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AccountBillingRateRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccountBillingRate As AccountBillingRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccountBillingRate = CType(Me.Table,AccountBillingRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountBillingRateId() As Integer
            Get
                Return CType(Me(Me.tableAccountBillingRate.AccountBillingRateIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountBillingRate.AccountBillingRateIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountBillingRate.AccountIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountId' in table 'AccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountBillingRate.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemBillingRateTypeId() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAccountBillingRate.SystemBillingRateTypeIdColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemBillingRateTypeId' in table 'AccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountBillingRate.SystemBillingRateTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectEmployeeId() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccountBillingRate.AccountProjectEmployeeIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountProjectEmployeeId' in table 'AccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountBillingRate.AccountProjectEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectRoleId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountBillingRate.AccountProjectRoleIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountProjectRoleId' in table 'AccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountBillingRate.AccountProjectRoleIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillingRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAccountBillingRate.BillingRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingRate' in table 'AccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountBillingRate.BillingRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAccountBillingRate.StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDate' in table 'AccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountBillingRate.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAccountBillingRate.EndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDate' in table 'AccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountBillingRate.EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountBillingRate.AccountEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountEmployeeId' in table 'AccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountBillingRate.AccountEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectTaskId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountBillingRate.AccountProjectTaskIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountProjectTaskId' in table 'AccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountBillingRate.AccountProjectTaskIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountWorkTypeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountBillingRate.AccountWorkTypeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountWorkTypeId' in table 'AccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountBillingRate.AccountWorkTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAccountBillingRate.EmployeeRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeRate' in table 'AccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountBillingRate.EmployeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillingRateCurrencyId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountBillingRate.BillingRateCurrencyIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingRateCurrencyId' in table 'AccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountBillingRate.BillingRateCurrencyIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeRateCurrencyId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountBillingRate.EmployeeRateCurrencyIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeRateCurrencyId' in table 'AccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountBillingRate.EmployeeRateCurrencyIdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vueAccountBillingRateRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountBillingRate As vueAccountBillingRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueAccountBillingRate = CType(Me.Table,vueAccountBillingRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountBillingRateId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountBillingRate.AccountBillingRateIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountBillingRateId' in table 'vueAccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountBillingRate.AccountBillingRateIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountBillingRate.AccountIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountId' in table 'vueAccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountBillingRate.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SystemBillingRateTypeId() As Short
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountBillingRate.SystemBillingRateTypeIdColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemBillingRateTypeId' in table 'vueAccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountBillingRate.SystemBillingRateTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectEmployeeId() As Long
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountBillingRate.AccountProjectEmployeeIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountProjectEmployeeId' in table 'vueAccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountBillingRate.AccountProjectEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectRoleId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountBillingRate.AccountProjectRoleIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountProjectRoleId' in table 'vueAccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountBillingRate.AccountProjectRoleIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillingRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountBillingRate.BillingRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingRate' in table 'vueAccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountBillingRate.BillingRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountBillingRate.StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDate' in table 'vueAccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountBillingRate.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountBillingRate.EndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDate' in table 'vueAccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountBillingRate.EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountBillingRate.AccountEmployeeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountEmployeeId' in table 'vueAccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountBillingRate.AccountEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectTaskId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountBillingRate.AccountProjectTaskIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountProjectTaskId' in table 'vueAccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountBillingRate.AccountProjectTaskIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountWorkTypeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountBillingRate.AccountWorkTypeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountWorkTypeId' in table 'vueAccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountBillingRate.AccountWorkTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountBillingRate.EmployeeRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeRate' in table 'vueAccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountBillingRate.EmployeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillingRateCurrencyId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountBillingRate.BillingRateCurrencyIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingRateCurrencyId' in table 'vueAccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountBillingRate.BillingRateCurrencyIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeRateCurrencyId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountBillingRate.EmployeeRateCurrencyIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeRateCurrencyId' in table 'vueAccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountBillingRate.EmployeeRateCurrencyIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillingRateCurrencyCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountBillingRate.BillingRateCurrencyCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingRateCurrencyCode' in table 'vueAccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountBillingRate.BillingRateCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeRateCurrencyCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablevueAccountBillingRate.EmployeeRateCurrencyCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeRateCurrencyCode' in table 'vueAccountBillingRate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountBillingRate.EmployeeRateCurrencyCodeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class AccountBillingRateRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AccountBillingRateRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As AccountBillingRateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As AccountBillingRateRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class vueAccountBillingRateRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As vueAccountBillingRateRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As vueAccountBillingRateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As vueAccountBillingRateRow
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
