Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AccountWorkingDayType"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AccountWorkingDayType
    Private tablevueAccountWorkingDayType As vueAccountWorkingDayTypeDataTable

    Private tableAccountWorkingDayType As AccountWorkingDayTypeDataTable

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
            If (Not (ds.Tables("vueAccountWorkingDayType")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountWorkingDayTypeDataTable(ds.Tables("vueAccountWorkingDayType")))
            End If
            If (Not (ds.Tables("AccountWorkingDayType")) Is Nothing) Then
                MyBase.Tables.Add(New AccountWorkingDayTypeDataTable(ds.Tables("AccountWorkingDayType")))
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
    Public ReadOnly Property vueAccountWorkingDayType() As vueAccountWorkingDayTypeDataTable
        Get
            Return Me.tablevueAccountWorkingDayType
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _AccountWorkingDayType() As AccountWorkingDayTypeDataTable
        Get
            Return Me.tableAccountWorkingDayType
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
        Dim cln As AccountWorkingDayType = CType(MyBase.Clone,AccountWorkingDayType)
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
        Me.tablevueAccountWorkingDayType = CType(MyBase.Tables("vueAccountWorkingDayType"),vueAccountWorkingDayTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountWorkingDayType) Is Nothing) Then
                Me.tablevueAccountWorkingDayType.InitVars
            End If
        End If
        Me.tableAccountWorkingDayType = CType(MyBase.Tables("AccountWorkingDayType"),AccountWorkingDayTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountWorkingDayType) Is Nothing) Then
                Me.tableAccountWorkingDayType.InitVars
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "AccountWorkingDayType"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AccountWorkingDayType.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablevueAccountWorkingDayType = New vueAccountWorkingDayTypeDataTable()
        MyBase.Tables.Add(Me.tablevueAccountWorkingDayType)
        Me.tableAccountWorkingDayType = New AccountWorkingDayTypeDataTable()
        MyBase.Tables.Add(Me.tableAccountWorkingDayType)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub vueAccountWorkingDayTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As vueAccountWorkingDayTypeRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountWorkingDayTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountWorkingDayTypeRowChangeEvent)

    Partial Public Class vueAccountWorkingDayTypeDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountWorkingDayTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountWorkingDayTypeId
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
        Public ReadOnly Property AccountWorkingDayTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountWorkingDayType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WeekStartDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeekStartDay
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreatedByEmployeeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedByEmployeeId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreatedOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedOn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModifiedByEmployeeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifiedByEmployeeId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModifiedOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifiedOn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsDisabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDisabled
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WorkingDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkingDay
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MasterWorkingDayTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterWorkingDayTypeId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SQLServerWeekDayNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSQLServerWeekDayNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinimumHoursPerDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimumHoursPerDay
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaximumHoursPerDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaximumHoursPerDay
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinimumHoursPerWeekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimumHoursPerWeek
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaximumHoursPerWeekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaximumHoursPerWeek
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursPerDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoursPerDay
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemTimesheetPeriodTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemTimesheetPeriodTypeId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemInitialDaysOfThePeriodIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemInitialDaysOfThePeriodId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InitialDayOfTheMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInitialDayOfTheMonth
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemTimesheetPeriodTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemTimesheetPeriodType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemInitialDaysOfThePeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemInitialDaysOfThePeriod
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemInitialDayOfFirstPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemInitialDayOfFirstPeriod
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemInitialDayOfLastPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemInitialDayOfLastPeriod
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountTimesheetPeriodTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountTimesheetPeriodTypeId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimesheetOverdueAfterDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimesheetOverdueAfterDays
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinimumPercentagePerDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimumPercentagePerDay
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaximumPercentagePerDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaximumPercentagePerDay
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinimumPercentagePerWeekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimumPercentagePerWeek
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaximumPercentagePerWeekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaximumPercentagePerWeek
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LockAllPreviousTimesheetsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLockAllPreviousTimesheets
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LockAllFutureTimesheetsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLockAllFutureTimesheets
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LockPreviousTimesheetPeriodsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLockPreviousTimesheetPeriods
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LockFutureTimsheetPeriodsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLockFutureTimsheetPeriods
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LockPreviousNextMonthTimesheetOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLockPreviousNextMonthTimesheetOn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnableBalanceValidationForTimeOffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableBalanceValidationForTimeOff
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LockAllPeriodExceptPreviousColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLockAllPeriodExceptPrevious
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LockAllPeriodExceptNextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLockAllPeriodExceptNext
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vueAccountWorkingDayTypeRow
            Get
                Return CType(Me.Rows(index),vueAccountWorkingDayTypeRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountWorkingDayTypeRowChanging As vueAccountWorkingDayTypeRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountWorkingDayTypeRowChanged As vueAccountWorkingDayTypeRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountWorkingDayTypeRowDeleting As vueAccountWorkingDayTypeRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountWorkingDayTypeRowDeleted As vueAccountWorkingDayTypeRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvueAccountWorkingDayTypeRow(ByVal row As vueAccountWorkingDayTypeRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vueAccountWorkingDayTypeDataTable = CType(MyBase.Clone,vueAccountWorkingDayTypeDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vueAccountWorkingDayTypeDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAccountWorkingDayTypeId = MyBase.Columns("AccountWorkingDayTypeId")
            Me.columnAccountId = MyBase.Columns("AccountId")
            Me.columnAccountWorkingDayType = MyBase.Columns("AccountWorkingDayType")
            Me.columnWeekStartDay = MyBase.Columns("WeekStartDay")
            Me.columnCreatedByEmployeeId = MyBase.Columns("CreatedByEmployeeId")
            Me.columnCreatedOn = MyBase.Columns("CreatedOn")
            Me.columnModifiedByEmployeeId = MyBase.Columns("ModifiedByEmployeeId")
            Me.columnModifiedOn = MyBase.Columns("ModifiedOn")
            Me.columnIsDisabled = MyBase.Columns("IsDisabled")
            Me.columnWorkingDay = MyBase.Columns("WorkingDay")
            Me.columnMasterWorkingDayTypeId = MyBase.Columns("MasterWorkingDayTypeId")
            Me.columnSQLServerWeekDayNo = MyBase.Columns("SQLServerWeekDayNo")
            Me.columnMinimumHoursPerDay = MyBase.Columns("MinimumHoursPerDay")
            Me.columnMaximumHoursPerDay = MyBase.Columns("MaximumHoursPerDay")
            Me.columnMinimumHoursPerWeek = MyBase.Columns("MinimumHoursPerWeek")
            Me.columnMaximumHoursPerWeek = MyBase.Columns("MaximumHoursPerWeek")
            Me.columnHoursPerDay = MyBase.Columns("HoursPerDay")
            Me.columnSystemTimesheetPeriodTypeId = MyBase.Columns("SystemTimesheetPeriodTypeId")
            Me.columnSystemInitialDaysOfThePeriodId = MyBase.Columns("SystemInitialDaysOfThePeriodId")
            Me.columnInitialDayOfTheMonth = MyBase.Columns("InitialDayOfTheMonth")
            Me.columnSystemTimesheetPeriodType = MyBase.Columns("SystemTimesheetPeriodType")
            Me.columnSystemInitialDaysOfThePeriod = MyBase.Columns("SystemInitialDaysOfThePeriod")
            Me.columnSystemInitialDayOfFirstPeriod = MyBase.Columns("SystemInitialDayOfFirstPeriod")
            Me.columnSystemInitialDayOfLastPeriod = MyBase.Columns("SystemInitialDayOfLastPeriod")
            Me.columnAccountTimesheetPeriodTypeId = MyBase.Columns("AccountTimesheetPeriodTypeId")
            Me.columnTimesheetOverdueAfterDays = MyBase.Columns("TimesheetOverdueAfterDays")
            Me.columnMinimumPercentagePerDay = MyBase.Columns("MinimumPercentagePerDay")
            Me.columnMaximumPercentagePerDay = MyBase.Columns("MaximumPercentagePerDay")
            Me.columnMinimumPercentagePerWeek = MyBase.Columns("MinimumPercentagePerWeek")
            Me.columnMaximumPercentagePerWeek = MyBase.Columns("MaximumPercentagePerWeek")
            Me.columnLockAllPreviousTimesheets = MyBase.Columns("LockAllPreviousTimesheets")
            Me.columnLockAllFutureTimesheets = MyBase.Columns("LockAllFutureTimesheets")
            Me.columnLockPreviousTimesheetPeriods = MyBase.Columns("LockPreviousTimesheetPeriods")
            Me.columnLockFutureTimsheetPeriods = MyBase.Columns("LockFutureTimsheetPeriods")
            Me.columnLockPreviousNextMonthTimesheetOn = MyBase.Columns("LockPreviousNextMonthTimesheetOn")
            Me.columnEnableBalanceValidationForTimeOff = MyBase.Columns("EnableBalanceValidationForTimeOff")
            Me.columnLockAllPeriodExceptPrevious = MyBase.Columns("LockAllPeriodExceptPrevious")
            Me.columnLockAllPeriodExceptNext = MyBase.Columns("LockAllPeriodExceptNext")
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class vueAccountWorkingDayTypeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vueAccountWorkingDayTypeRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As vueAccountWorkingDayTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As vueAccountWorkingDayTypeRow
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
    Partial Public Class AccountWorkingDayTypeDataTable
        Private columnAccountWorkingDayTypeId As Global.System.Data.DataColumn

        Private columnAccountId As Global.System.Data.DataColumn

        Private columnAccountWorkingDayType As Global.System.Data.DataColumn

        Private columnWeekStartDay As Global.System.Data.DataColumn

        Private columnCreatedByEmployeeId As Global.System.Data.DataColumn

        Private columnCreatedOn As Global.System.Data.DataColumn

        Private columnModifiedByEmployeeId As Global.System.Data.DataColumn

        Private columnModifiedOn As Global.System.Data.DataColumn

        Private columnIsDisabled As Global.System.Data.DataColumn

        Private columnMasterWorkingDayTypeId As Global.System.Data.DataColumn

        Private columnMinimumHoursPerDay As Global.System.Data.DataColumn

        Private columnMaximumHoursPerDay As Global.System.Data.DataColumn

        Private columnMinimumHoursPerWeek As Global.System.Data.DataColumn

        Private columnMaximumHoursPerWeek As Global.System.Data.DataColumn

        Private columnHoursPerDay As Global.System.Data.DataColumn

        Private columnAccountTimesheetPeriodTypeId As Global.System.Data.DataColumn

        Private columnTimesheetOverdueAfterDays As Global.System.Data.DataColumn

        Private columnMinimumPercentagePerDay As Global.System.Data.DataColumn

        Private columnMaximumPercentagePerDay As Global.System.Data.DataColumn

        Private columnMinimumPercentagePerWeek As Global.System.Data.DataColumn

        Private columnMaximumPercentagePerWeek As Global.System.Data.DataColumn

        Private columnLockAllPreviousTimesheets As Global.System.Data.DataColumn

        Private columnLockAllFutureTimesheets As Global.System.Data.DataColumn

        Private columnLockPreviousTimesheetPeriods As Global.System.Data.DataColumn

        Private columnLockFutureTimsheetPeriods As Global.System.Data.DataColumn

        Private columnLockPreviousNextMonthTimesheetOn As Global.System.Data.DataColumn

        Private columnEnableBalanceValidationForTimeOff As Global.System.Data.DataColumn

        Private columnLockAllPeriodExceptPrevious As Global.System.Data.DataColumn

        Private columnLockAllPeriodExceptNext As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AccountWorkingDayType"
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
        Public ReadOnly Property AccountWorkingDayTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountWorkingDayTypeId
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
        Public ReadOnly Property AccountWorkingDayTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountWorkingDayType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WeekStartDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeekStartDay
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreatedByEmployeeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedByEmployeeId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreatedOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedOn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModifiedByEmployeeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifiedByEmployeeId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModifiedOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifiedOn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsDisabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDisabled
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MasterWorkingDayTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterWorkingDayTypeId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinimumHoursPerDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimumHoursPerDay
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaximumHoursPerDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaximumHoursPerDay
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinimumHoursPerWeekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimumHoursPerWeek
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaximumHoursPerWeekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaximumHoursPerWeek
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursPerDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoursPerDay
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountTimesheetPeriodTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountTimesheetPeriodTypeId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimesheetOverdueAfterDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimesheetOverdueAfterDays
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinimumPercentagePerDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimumPercentagePerDay
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaximumPercentagePerDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaximumPercentagePerDay
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinimumPercentagePerWeekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimumPercentagePerWeek
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaximumPercentagePerWeekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaximumPercentagePerWeek
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LockAllPreviousTimesheetsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLockAllPreviousTimesheets
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LockAllFutureTimesheetsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLockAllFutureTimesheets
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LockPreviousTimesheetPeriodsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLockPreviousTimesheetPeriods
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LockFutureTimsheetPeriodsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLockFutureTimsheetPeriods
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LockPreviousNextMonthTimesheetOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLockPreviousNextMonthTimesheetOn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnableBalanceValidationForTimeOffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableBalanceValidationForTimeOff
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LockAllPeriodExceptPreviousColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLockAllPeriodExceptPrevious
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LockAllPeriodExceptNextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLockAllPeriodExceptNext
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AccountWorkingDayTypeRow
            Get
                Return CType(Me.Rows(index),AccountWorkingDayTypeRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountWorkingDayTypeRowChanging As AccountWorkingDayTypeRowChangeEventHandler
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class AccountWorkingDayTypeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AccountWorkingDayTypeRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As AccountWorkingDayTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As AccountWorkingDayTypeRow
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
