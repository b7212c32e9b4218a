Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AccountPreferences"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AccountPreferences
    Inherits Global.System.Data.DataSet

    Private tableAccountPreferences As AccountPreferencesDataTable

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
            If (Not (ds.Tables("AccountPreferences")) Is Nothing) Then
                MyBase.Tables.Add(New AccountPreferencesDataTable(ds.Tables("AccountPreferences")))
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
    Public ReadOnly Property _AccountPreferences() As AccountPreferencesDataTable
        Get
            Return Me.tableAccountPreferences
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
        Dim cln As AccountPreferences = CType(MyBase.Clone,AccountPreferences)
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
        Me.tableAccountPreferences = CType(MyBase.Tables("AccountPreferences"),AccountPreferencesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountPreferences) Is Nothing) Then
                Me.tableAccountPreferences.InitVars
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "AccountPreferences"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AccountPreferences.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAccountPreferences = New AccountPreferencesDataTable()
        MyBase.Tables.Add(Me.tableAccountPreferences)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountPreferencesRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountPreferencesRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class AccountPreferencesDataTable
        Inherits Global.System.Data.TypedTableBase(Of AccountPreferencesRow)

        Private columnAccountPreferencesId As Global.System.Data.DataColumn

        Private columnAccountId As Global.System.Data.DataColumn

        Private columnShowClockStartEnd As Global.System.Data.DataColumn

        Private columnCultureInfoName As Global.System.Data.DataColumn

        Private columnTimeEntryFormat As Global.System.Data.DataColumn

        Private columnAccountSessionTimeout As Global.System.Data.DataColumn

        Private columnShowCompletedTasksInTimeSheet As Global.System.Data.DataColumn

        Private columnCurrencySymbol As Global.System.Data.DataColumn

        Private columnIsCompanyOwnLogo As Global.System.Data.DataColumn

        Private columnScheduledEmailSendTime As Global.System.Data.DataColumn

        Private columnLastScheduledEmailSentTime As Global.System.Data.DataColumn

        Private columnVersion As Global.System.Data.DataColumn

        Private columnFromEmailAddressDisplayName As Global.System.Data.DataColumn

        Private columnFromEmailAddress As Global.System.Data.DataColumn

        Private columnAccountBaseCurrencyId As Global.System.Data.DataColumn

        Private columnAccountReimbursementCurrencyId As Global.System.Data.DataColumn

        Private columnLockSubmittedRecords As Global.System.Data.DataColumn

        Private columnLockApprovedRecords As Global.System.Data.DataColumn

        Private columnShowWorkTypeInTimeSheet As Global.System.Data.DataColumn

        Private columnNumberOfBlankRowsInTimeEntry As Global.System.Data.DataColumn

        Private columnShowCostCenterInTimeSheet As Global.System.Data.DataColumn

        Private columnWeekStartDay As Global.System.Data.DataColumn

        Private columnUserInterfaceLanguage As Global.System.Data.DataColumn

        Private columnDefaultTimeEntryMode As Global.System.Data.DataColumn

        Private columnPageSize As Global.System.Data.DataColumn

        Private columnShowClientInTimesheet As Global.System.Data.DataColumn

        Private columnShowDescriptionInWeekView As Global.System.Data.DataColumn

        Private columnInvoiceNoPrefix As Global.System.Data.DataColumn

        Private columnShowAdditionalTaskInformationType As Global.System.Data.DataColumn

        Private columnTimesheetPrintFooter As Global.System.Data.DataColumn

        Private columnExpenseSheetPrintFooter As Global.System.Data.DataColumn

        Private columnShowCompletedProjectsInTimeSheet As Global.System.Data.DataColumn

        Private columnShowProjectForTimeOff As Global.System.Data.DataColumn

        Private columnShowTimeOffInTimesheet As Global.System.Data.DataColumn

        Private columnPasswordExpiryPeriod As Global.System.Data.DataColumn

        Private columnShowAllInTimesheetReadOnly As Global.System.Data.DataColumn

        Private columnShowTaskInExpenseSheet As Global.System.Data.DataColumn

        Private columnInvoiceBillingTypeId As Global.System.Data.DataColumn

        Private columnShowBillingRateInInvoiceReport As Global.System.Data.DataColumn

        Private columnInvoiceFooter As Global.System.Data.DataColumn

        Private columnTimesheetOverduePeriods As Global.System.Data.DataColumn

        Private columnShowProjectNameInInvoiceReport As Global.System.Data.DataColumn

        Private columnProjectCodePrefix As Global.System.Data.DataColumn

        Private columnAutoGenerateProjectCode As Global.System.Data.DataColumn

        Private columnTimeEntryHoursFormatId As Global.System.Data.DataColumn

        Private columnShowPercentageInTimesheet As Global.System.Data.DataColumn

        Private columnEnablePasswordComplexity As Global.System.Data.DataColumn

        Private columnShowClientDepartmentInProject As Global.System.Data.DataColumn

        Private columnShowEntryDateInInvoiceReport As Global.System.Data.DataColumn

        Private columnTimesheetSort As Global.System.Data.DataColumn

        Private columnShowCostCenterInTimesheetBy As Global.System.Data.DataColumn

        Private columnShowCopyTimesheetButton As Global.System.Data.DataColumn

        Private columnShowCopyActivitiesButtonInTimesheet As Global.System.Data.DataColumn

        Private columnShowProjectNameInTask As Global.System.Data.DataColumn

        Private columnShowClientNameInTask As Global.System.Data.DataColumn

        Private columnIsShowElectronicSign As Global.System.Data.DataColumn

        Private columnShowCompletedProjectInProjectGrid As Global.System.Data.DataColumn

        Private columnShowEmployeeNameInInvoiceReport As Global.System.Data.DataColumn

        Private columnCalculateTaskPercentageAutomatically As Global.System.Data.DataColumn

        Private columnIncludeCurrentYearInProjectCode As Global.System.Data.DataColumn

        Private columnShowAdditionalProjectInformationType As Global.System.Data.DataColumn

        Private columnEnableOfflineTimesheet As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AccountPreferences"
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
        Public ReadOnly Property AccountPreferencesIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountPreferencesId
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
        Public ReadOnly Property ShowClockStartEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowClockStartEnd
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CultureInfoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCultureInfoName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimeEntryFormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeEntryFormat
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountSessionTimeoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountSessionTimeout
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowCompletedTasksInTimeSheetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowCompletedTasksInTimeSheet
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CurrencySymbolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencySymbol
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsCompanyOwnLogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCompanyOwnLogo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScheduledEmailSendTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScheduledEmailSendTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastScheduledEmailSentTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastScheduledEmailSentTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromEmailAddressDisplayNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromEmailAddressDisplayName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromEmailAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromEmailAddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountBaseCurrencyIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountBaseCurrencyId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountReimbursementCurrencyIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountReimbursementCurrencyId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LockSubmittedRecordsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLockSubmittedRecords
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LockApprovedRecordsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLockApprovedRecords
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowWorkTypeInTimeSheetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowWorkTypeInTimeSheet
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumberOfBlankRowsInTimeEntryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberOfBlankRowsInTimeEntry
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowCostCenterInTimeSheetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowCostCenterInTimeSheet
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
        Public ReadOnly Property UserInterfaceLanguageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserInterfaceLanguage
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefaultTimeEntryModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultTimeEntryMode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PageSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPageSize
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowClientInTimesheetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowClientInTimesheet
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowDescriptionInWeekViewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowDescriptionInWeekView
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InvoiceNoPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceNoPrefix
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowAdditionalTaskInformationTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowAdditionalTaskInformationType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimesheetPrintFooterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimesheetPrintFooter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExpenseSheetPrintFooterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpenseSheetPrintFooter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowCompletedProjectsInTimeSheetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowCompletedProjectsInTimeSheet
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowProjectForTimeOffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowProjectForTimeOff
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowTimeOffInTimesheetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowTimeOffInTimesheet
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PasswordExpiryPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasswordExpiryPeriod
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowAllInTimesheetReadOnlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowAllInTimesheetReadOnly
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowTaskInExpenseSheetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowTaskInExpenseSheet
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InvoiceBillingTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceBillingTypeId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowBillingRateInInvoiceReportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowBillingRateInInvoiceReport
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InvoiceFooterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceFooter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimesheetOverduePeriodsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimesheetOverduePeriods
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowProjectNameInInvoiceReportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowProjectNameInInvoiceReport
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProjectCodePrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectCodePrefix
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AutoGenerateProjectCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoGenerateProjectCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimeEntryHoursFormatIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeEntryHoursFormatId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowPercentageInTimesheetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowPercentageInTimesheet
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnablePasswordComplexityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnablePasswordComplexity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowClientDepartmentInProjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowClientDepartmentInProject
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowEntryDateInInvoiceReportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowEntryDateInInvoiceReport
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimesheetSortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimesheetSort
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowCostCenterInTimesheetByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowCostCenterInTimesheetBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowCopyTimesheetButtonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowCopyTimesheetButton
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowCopyActivitiesButtonInTimesheetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowCopyActivitiesButtonInTimesheet
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowProjectNameInTaskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowProjectNameInTask
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowClientNameInTaskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowClientNameInTask
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsShowElectronicSignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsShowElectronicSign
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowCompletedProjectInProjectGridColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowCompletedProjectInProjectGrid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowEmployeeNameInInvoiceReportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowEmployeeNameInInvoiceReport
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CalculateTaskPercentageAutomaticallyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalculateTaskPercentageAutomatically
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IncludeCurrentYearInProjectCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludeCurrentYearInProjectCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowAdditionalProjectInformationTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowAdditionalProjectInformationType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnableOfflineTimesheetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableOfflineTimesheet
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AccountPreferencesRow
            Get
                Return CType(Me.Rows(index),AccountPreferencesRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountPreferencesRowChanging As AccountPreferencesRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountPreferencesRowChanged As AccountPreferencesRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountPreferencesRowDeleting As AccountPreferencesRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountPreferencesRowDeleted As AccountPreferencesRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAccountPreferencesRow(ByVal row As AccountPreferencesRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAccountPreferencesId(ByVal AccountPreferencesId As Integer) As AccountPreferencesRow
            Return CType(Me.Rows.Find(New Object() {AccountPreferencesId}),AccountPreferencesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AccountPreferencesDataTable = CType(MyBase.Clone,AccountPreferencesDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AccountPreferencesDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAccountPreferencesId = MyBase.Columns("AccountPreferencesId")
            Me.columnAccountId = MyBase.Columns("AccountId")
            Me.columnShowClockStartEnd = MyBase.Columns("ShowClockStartEnd")
            Me.columnCultureInfoName = MyBase.Columns("CultureInfoName")
            Me.columnTimeEntryFormat = MyBase.Columns("TimeEntryFormat")
            Me.columnAccountSessionTimeout = MyBase.Columns("AccountSessionTimeout")
            Me.columnShowCompletedTasksInTimeSheet = MyBase.Columns("ShowCompletedTasksInTimeSheet")
            Me.columnCurrencySymbol = MyBase.Columns("CurrencySymbol")
            Me.columnIsCompanyOwnLogo = MyBase.Columns("IsCompanyOwnLogo")
            Me.columnScheduledEmailSendTime = MyBase.Columns("ScheduledEmailSendTime")
            Me.columnLastScheduledEmailSentTime = MyBase.Columns("LastScheduledEmailSentTime")
            Me.columnVersion = MyBase.Columns("Version")
            Me.columnFromEmailAddressDisplayName = MyBase.Columns("FromEmailAddressDisplayName")
            Me.columnFromEmailAddress = MyBase.Columns("FromEmailAddress")
            Me.columnAccountBaseCurrencyId = MyBase.Columns("AccountBaseCurrencyId")
            Me.columnAccountReimbursementCurrencyId = MyBase.Columns("AccountReimbursementCurrencyId")
            Me.columnLockSubmittedRecords = MyBase.Columns("LockSubmittedRecords")
            Me.columnLockApprovedRecords = MyBase.Columns("LockApprovedRecords")
            Me.columnShowWorkTypeInTimeSheet = MyBase.Columns("ShowWorkTypeInTimeSheet")
            Me.columnNumberOfBlankRowsInTimeEntry = MyBase.Columns("NumberOfBlankRowsInTimeEntry")
            Me.columnShowCostCenterInTimeSheet = MyBase.Columns("ShowCostCenterInTimeSheet")
            Me.columnWeekStartDay = MyBase.Columns("WeekStartDay")
            Me.columnUserInterfaceLanguage = MyBase.Columns("UserInterfaceLanguage")
            Me.columnDefaultTimeEntryMode = MyBase.Columns("DefaultTimeEntryMode")
            Me.columnPageSize = MyBase.Columns("PageSize")
            Me.columnShowClientInTimesheet = MyBase.Columns("ShowClientInTimesheet")
            Me.columnShowDescriptionInWeekView = MyBase.Columns("ShowDescriptionInWeekView")
            Me.columnInvoiceNoPrefix = MyBase.Columns("InvoiceNoPrefix")
            Me.columnShowAdditionalTaskInformationType = MyBase.Columns("ShowAdditionalTaskInformationType")
            Me.columnTimesheetPrintFooter = MyBase.Columns("TimesheetPrintFooter")
            Me.columnExpenseSheetPrintFooter = MyBase.Columns("ExpenseSheetPrintFooter")
            Me.columnShowCompletedProjectsInTimeSheet = MyBase.Columns("ShowCompletedProjectsInTimeSheet")
            Me.columnShowProjectForTimeOff = MyBase.Columns("ShowProjectForTimeOff")
            Me.columnShowTimeOffInTimesheet = MyBase.Columns("ShowTimeOffInTimesheet")
            Me.columnPasswordExpiryPeriod = MyBase.Columns("PasswordExpiryPeriod")
            Me.columnShowAllInTimesheetReadOnly = MyBase.Columns("ShowAllInTimesheetReadOnly")
            Me.columnShowTaskInExpenseSheet = MyBase.Columns("ShowTaskInExpenseSheet")
            Me.columnInvoiceBillingTypeId = MyBase.Columns("InvoiceBillingTypeId")
            Me.columnShowBillingRateInInvoiceReport = MyBase.Columns("ShowBillingRateInInvoiceReport")
            Me.columnInvoiceFooter = MyBase.Columns("InvoiceFooter")
            Me.columnTimesheetOverduePeriods = MyBase.Columns("TimesheetOverduePeriods")
            Me.columnShowProjectNameInInvoiceReport = MyBase.Columns("ShowProjectNameInInvoiceReport")
            Me.columnProjectCodePrefix = MyBase.Columns("ProjectCodePrefix")
            Me.columnAutoGenerateProjectCode = MyBase.Columns("AutoGenerateProjectCode")
            Me.columnTimeEntryHoursFormatId = MyBase.Columns("TimeEntryHoursFormatId")
            Me.columnShowPercentageInTimesheet = MyBase.Columns("ShowPercentageInTimesheet")
            Me.columnEnablePasswordComplexity = MyBase.Columns("EnablePasswordComplexity")
            Me.columnShowClientDepartmentInProject = MyBase.Columns("ShowClientDepartmentInProject")
            Me.columnShowEntryDateInInvoiceReport = MyBase.Columns("ShowEntryDateInInvoiceReport")
            Me.columnTimesheetSort = MyBase.Columns("TimesheetSort")
            Me.columnShowCostCenterInTimesheetBy = MyBase.Columns("ShowCostCenterInTimesheetBy")
            Me.columnShowCopyTimesheetButton = MyBase.Columns("ShowCopyTimesheetButton")
            Me.columnShowCopyActivitiesButtonInTimesheet = MyBase.Columns("ShowCopyActivitiesButtonInTimesheet")
            Me.columnShowProjectNameInTask = MyBase.Columns("ShowProjectNameInTask")
            Me.columnShowClientNameInTask = MyBase.Columns("ShowClientNameInTask")
            Me.columnIsShowElectronicSign = MyBase.Columns("IsShowElectronicSign")
            Me.columnShowCompletedProjectInProjectGrid = MyBase.Columns("ShowCompletedProjectInProjectGrid")
            Me.columnShowEmployeeNameInInvoiceReport = MyBase.Columns("ShowEmployeeNameInInvoiceReport")
            Me.columnCalculateTaskPercentageAutomatically = MyBase.Columns("CalculateTaskPercentageAutomatically")
            Me.columnIncludeCurrentYearInProjectCode = MyBase.Columns("IncludeCurrentYearInProjectCode")
            Me.columnShowAdditionalProjectInformationType = MyBase.Columns("ShowAdditionalProjectInformationType")
            Me.columnEnableOfflineTimesheet = MyBase.Columns("EnableOfflineTimesheet")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAccountPreferencesId = New Global.System.Data.DataColumn("AccountPreferencesId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountPreferencesId)
            Me.columnAccountId = New Global.System.Data.DataColumn("AccountId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountId)
            Me.columnShowClockStartEnd = New Global.System.Data.DataColumn("ShowClockStartEnd", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowClockStartEnd)
            Me.columnCultureInfoName = New Global.System.Data.DataColumn("CultureInfoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCultureInfoName)
            Me.columnTimeEntryFormat = New Global.System.Data.DataColumn("TimeEntryFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeEntryFormat)
            Me.columnAccountSessionTimeout = New Global.System.Data.DataColumn("AccountSessionTimeout", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountSessionTimeout)
            Me.columnShowCompletedTasksInTimeSheet = New Global.System.Data.DataColumn("ShowCompletedTasksInTimeSheet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowCompletedTasksInTimeSheet)
            Me.columnCurrencySymbol = New Global.System.Data.DataColumn("CurrencySymbol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencySymbol)
            Me.columnIsCompanyOwnLogo = New Global.System.Data.DataColumn("IsCompanyOwnLogo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCompanyOwnLogo)
            Me.columnScheduledEmailSendTime = New Global.System.Data.DataColumn("ScheduledEmailSendTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScheduledEmailSendTime)
            Me.columnLastScheduledEmailSentTime = New Global.System.Data.DataColumn("LastScheduledEmailSentTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastScheduledEmailSentTime)
            Me.columnVersion = New Global.System.Data.DataColumn("Version", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersion)
            Me.columnFromEmailAddressDisplayName = New Global.System.Data.DataColumn("FromEmailAddressDisplayName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromEmailAddressDisplayName)
            Me.columnFromEmailAddress = New Global.System.Data.DataColumn("FromEmailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromEmailAddress)
            Me.columnAccountBaseCurrencyId = New Global.System.Data.DataColumn("AccountBaseCurrencyId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountBaseCurrencyId)
            Me.columnAccountReimbursementCurrencyId = New Global.System.Data.DataColumn("AccountReimbursementCurrencyId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountReimbursementCurrencyId)
            Me.columnLockSubmittedRecords = New Global.System.Data.DataColumn("LockSubmittedRecords", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockSubmittedRecords)
            Me.columnLockApprovedRecords = New Global.System.Data.DataColumn("LockApprovedRecords", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockApprovedRecords)
            Me.columnShowWorkTypeInTimeSheet = New Global.System.Data.DataColumn("ShowWorkTypeInTimeSheet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowWorkTypeInTimeSheet)
            Me.columnNumberOfBlankRowsInTimeEntry = New Global.System.Data.DataColumn("NumberOfBlankRowsInTimeEntry", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberOfBlankRowsInTimeEntry)
            Me.columnShowCostCenterInTimeSheet = New Global.System.Data.DataColumn("ShowCostCenterInTimeSheet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowCostCenterInTimeSheet)
            Me.columnWeekStartDay = New Global.System.Data.DataColumn("WeekStartDay", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeekStartDay)
            Me.columnUserInterfaceLanguage = New Global.System.Data.DataColumn("UserInterfaceLanguage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserInterfaceLanguage)
            Me.columnDefaultTimeEntryMode = New Global.System.Data.DataColumn("DefaultTimeEntryMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultTimeEntryMode)
            Me.columnPageSize = New Global.System.Data.DataColumn("PageSize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPageSize)
            Me.columnShowClientInTimesheet = New Global.System.Data.DataColumn("ShowClientInTimesheet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowClientInTimesheet)
            Me.columnShowDescriptionInWeekView = New Global.System.Data.DataColumn("ShowDescriptionInWeekView", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowDescriptionInWeekView)
            Me.columnInvoiceNoPrefix = New Global.System.Data.DataColumn("InvoiceNoPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceNoPrefix)
            Me.columnShowAdditionalTaskInformationType = New Global.System.Data.DataColumn("ShowAdditionalTaskInformationType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowAdditionalTaskInformationType)
            Me.columnTimesheetPrintFooter = New Global.System.Data.DataColumn("TimesheetPrintFooter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimesheetPrintFooter)
            Me.columnExpenseSheetPrintFooter = New Global.System.Data.DataColumn("ExpenseSheetPrintFooter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpenseSheetPrintFooter)
            Me.columnShowCompletedProjectsInTimeSheet = New Global.System.Data.DataColumn("ShowCompletedProjectsInTimeSheet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowCompletedProjectsInTimeSheet)
            Me.columnShowProjectForTimeOff = New Global.System.Data.DataColumn("ShowProjectForTimeOff", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowProjectForTimeOff)
            Me.columnShowTimeOffInTimesheet = New Global.System.Data.DataColumn("ShowTimeOffInTimesheet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowTimeOffInTimesheet)
            Me.columnPasswordExpiryPeriod = New Global.System.Data.DataColumn("PasswordExpiryPeriod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasswordExpiryPeriod)
            Me.columnShowAllInTimesheetReadOnly = New Global.System.Data.DataColumn("ShowAllInTimesheetReadOnly", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowAllInTimesheetReadOnly)
            Me.columnShowTaskInExpenseSheet = New Global.System.Data.DataColumn("ShowTaskInExpenseSheet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowTaskInExpenseSheet)
            Me.columnInvoiceBillingTypeId = New Global.System.Data.DataColumn("InvoiceBillingTypeId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceBillingTypeId)
            Me.columnShowBillingRateInInvoiceReport = New Global.System.Data.DataColumn("ShowBillingRateInInvoiceReport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowBillingRateInInvoiceReport)
            Me.columnInvoiceFooter = New Global.System.Data.DataColumn("InvoiceFooter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceFooter)
            Me.columnTimesheetOverduePeriods = New Global.System.Data.DataColumn("TimesheetOverduePeriods", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimesheetOverduePeriods)
            Me.columnShowProjectNameInInvoiceReport = New Global.System.Data.DataColumn("ShowProjectNameInInvoiceReport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowProjectNameInInvoiceReport)
            Me.columnProjectCodePrefix = New Global.System.Data.DataColumn("ProjectCodePrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectCodePrefix)
            Me.columnAutoGenerateProjectCode = New Global.System.Data.DataColumn("AutoGenerateProjectCode", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoGenerateProjectCode)
            Me.columnTimeEntryHoursFormatId = New Global.System.Data.DataColumn("TimeEntryHoursFormatId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeEntryHoursFormatId)
            Me.columnShowPercentageInTimesheet = New Global.System.Data.DataColumn("ShowPercentageInTimesheet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowPercentageInTimesheet)
            Me.columnEnablePasswordComplexity = New Global.System.Data.DataColumn("EnablePasswordComplexity", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnablePasswordComplexity)
            Me.columnShowClientDepartmentInProject = New Global.System.Data.DataColumn("ShowClientDepartmentInProject", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowClientDepartmentInProject)
            Me.columnShowEntryDateInInvoiceReport = New Global.System.Data.DataColumn("ShowEntryDateInInvoiceReport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowEntryDateInInvoiceReport)
            Me.columnTimesheetSort = New Global.System.Data.DataColumn("TimesheetSort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimesheetSort)
            Me.columnShowCostCenterInTimesheetBy = New Global.System.Data.DataColumn("ShowCostCenterInTimesheetBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowCostCenterInTimesheetBy)
            Me.columnShowCopyTimesheetButton = New Global.System.Data.DataColumn("ShowCopyTimesheetButton", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowCopyTimesheetButton)
            Me.columnShowCopyActivitiesButtonInTimesheet = New Global.System.Data.DataColumn("ShowCopyActivitiesButtonInTimesheet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowCopyActivitiesButtonInTimesheet)
            Me.columnShowProjectNameInTask = New Global.System.Data.DataColumn("ShowProjectNameInTask", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowProjectNameInTask)
            Me.columnShowClientNameInTask = New Global.System.Data.DataColumn("ShowClientNameInTask", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowClientNameInTask)
            Me.columnIsShowElectronicSign = New Global.System.Data.DataColumn("IsShowElectronicSign", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsShowElectronicSign)
            Me.columnShowCompletedProjectInProjectGrid = New Global.System.Data.DataColumn("ShowCompletedProjectInProjectGrid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowCompletedProjectInProjectGrid)
            Me.columnShowEmployeeNameInInvoiceReport = New Global.System.Data.DataColumn("ShowEmployeeNameInInvoiceReport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowEmployeeNameInInvoiceReport)
            Me.columnCalculateTaskPercentageAutomatically = New Global.System.Data.DataColumn("CalculateTaskPercentageAutomatically", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalculateTaskPercentageAutomatically)
            Me.columnIncludeCurrentYearInProjectCode = New Global.System.Data.DataColumn("IncludeCurrentYearInProjectCode", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeCurrentYearInProjectCode)
            Me.columnShowAdditionalProjectInformationType = New Global.System.Data.DataColumn("ShowAdditionalProjectInformationType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowAdditionalProjectInformationType)
            Me.columnEnableOfflineTimesheet = New Global.System.Data.DataColumn("EnableOfflineTimesheet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableOfflineTimesheet)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAccountPreferencesId}, true))
            Me.columnAccountPreferencesId.AutoIncrement = true
            Me.columnAccountPreferencesId.AutoIncrementSeed = -1
            Me.columnAccountPreferencesId.AutoIncrementStep = -1
            Me.columnAccountPreferencesId.AllowDBNull = false
            Me.columnAccountPreferencesId.ReadOnly = true
            Me.columnAccountPreferencesId.Unique = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAccountPreferencesRow() As AccountPreferencesRow
            Return CType(Me.NewRow,AccountPreferencesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AccountPreferencesRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AccountPreferencesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AccountPreferencesRowChanged(Me, New AccountPreferencesRowChangeEvent(CType(e.Row,AccountPreferencesRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AccountPreferencesRowChanging(Me, New AccountPreferencesRowChangeEvent(CType(e.Row,AccountPreferencesRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AccountPreferencesRowDeleted(Me, New AccountPreferencesRowChangeEvent(CType(e.Row,AccountPreferencesRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AccountPreferencesRowDeleting(Me, New AccountPreferencesRowChangeEvent(CType(e.Row,AccountPreferencesRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAccountPreferencesRow(ByVal row As AccountPreferencesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AccountPreferencesRow
        Inherits Global.System.Data.DataRow

        Private tableAccountPreferences As AccountPreferencesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccountPreferences = CType(Me.Table,AccountPreferencesDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountPreferencesId() As Integer
            Get
                Return CType(Me(Me.tableAccountPreferences.AccountPreferencesIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAccountPreferences.AccountPreferencesIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.AccountIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountId' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.AccountIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowClockStartEnd() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowClockStartEndColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowClockStartEnd' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowClockStartEndColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CultureInfoName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.CultureInfoNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CultureInfoName' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.CultureInfoNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeEntryFormat() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.TimeEntryFormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeEntryFormat' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.TimeEntryFormatColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountSessionTimeout() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.AccountSessionTimeoutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountSessionTimeout' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.AccountSessionTimeoutColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowCompletedTasksInTimeSheet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowCompletedTasksInTimeSheetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowCompletedTasksInTimeSheet' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowCompletedTasksInTimeSheetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrencySymbol() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.CurrencySymbolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencySymbol' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.CurrencySymbolColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsCompanyOwnLogo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.IsCompanyOwnLogoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCompanyOwnLogo' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.IsCompanyOwnLogoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScheduledEmailSendTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ScheduledEmailSendTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScheduledEmailSendTime' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ScheduledEmailSendTimeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastScheduledEmailSentTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.LastScheduledEmailSentTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastScheduledEmailSentTime' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.LastScheduledEmailSentTimeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Version() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.VersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Version' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.VersionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FromEmailAddressDisplayName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.FromEmailAddressDisplayNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FromEmailAddressDisplayName' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.FromEmailAddressDisplayNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FromEmailAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.FromEmailAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FromEmailAddress' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.FromEmailAddressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountBaseCurrencyId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.AccountBaseCurrencyIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountBaseCurrencyId' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.AccountBaseCurrencyIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountReimbursementCurrencyId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.AccountReimbursementCurrencyIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountReimbursementCurrencyId' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.AccountReimbursementCurrencyIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LockSubmittedRecords() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.LockSubmittedRecordsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockSubmittedRecords' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.LockSubmittedRecordsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LockApprovedRecords() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.LockApprovedRecordsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockApprovedRecords' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.LockApprovedRecordsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowWorkTypeInTimeSheet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowWorkTypeInTimeSheetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowWorkTypeInTimeSheet' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowWorkTypeInTimeSheetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumberOfBlankRowsInTimeEntry() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.NumberOfBlankRowsInTimeEntryColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumberOfBlankRowsInTimeEntry' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.NumberOfBlankRowsInTimeEntryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowCostCenterInTimeSheet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowCostCenterInTimeSheetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowCostCenterInTimeSheet' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowCostCenterInTimeSheetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WeekStartDay() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.WeekStartDayColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeekStartDay' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.WeekStartDayColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserInterfaceLanguage() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.UserInterfaceLanguageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserInterfaceLanguage' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.UserInterfaceLanguageColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultTimeEntryMode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.DefaultTimeEntryModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultTimeEntryMode' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.DefaultTimeEntryModeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PageSize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.PageSizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PageSize' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.PageSizeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowClientInTimesheet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowClientInTimesheetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowClientInTimesheet' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowClientInTimesheetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowDescriptionInWeekView() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowDescriptionInWeekViewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowDescriptionInWeekView' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowDescriptionInWeekViewColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InvoiceNoPrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.InvoiceNoPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceNoPrefix' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.InvoiceNoPrefixColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowAdditionalTaskInformationType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowAdditionalTaskInformationTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowAdditionalTaskInformationType' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowAdditionalTaskInformationTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimesheetPrintFooter() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.TimesheetPrintFooterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimesheetPrintFooter' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.TimesheetPrintFooterColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExpenseSheetPrintFooter() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ExpenseSheetPrintFooterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExpenseSheetPrintFooter' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ExpenseSheetPrintFooterColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowCompletedProjectsInTimeSheet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowCompletedProjectsInTimeSheetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowCompletedProjectsInTimeSheet' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowCompletedProjectsInTimeSheetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowProjectForTimeOff() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowProjectForTimeOffColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowProjectForTimeOff' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowProjectForTimeOffColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowTimeOffInTimesheet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowTimeOffInTimesheetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowTimeOffInTimesheet' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowTimeOffInTimesheetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PasswordExpiryPeriod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.PasswordExpiryPeriodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PasswordExpiryPeriod' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.PasswordExpiryPeriodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowAllInTimesheetReadOnly() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowAllInTimesheetReadOnlyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowAllInTimesheetReadOnly' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowAllInTimesheetReadOnlyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowTaskInExpenseSheet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowTaskInExpenseSheetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowTaskInExpenseSheet' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowTaskInExpenseSheetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InvoiceBillingTypeId() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.InvoiceBillingTypeIdColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceBillingTypeId' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.InvoiceBillingTypeIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowBillingRateInInvoiceReport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowBillingRateInInvoiceReportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowBillingRateInInvoiceReport' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowBillingRateInInvoiceReportColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InvoiceFooter() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.InvoiceFooterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceFooter' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.InvoiceFooterColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimesheetOverduePeriods() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.TimesheetOverduePeriodsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimesheetOverduePeriods' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.TimesheetOverduePeriodsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowProjectNameInInvoiceReport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowProjectNameInInvoiceReportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowProjectNameInInvoiceReport' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowProjectNameInInvoiceReportColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectCodePrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ProjectCodePrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectCodePrefix' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ProjectCodePrefixColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoGenerateProjectCode() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.AutoGenerateProjectCodeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoGenerateProjectCode' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.AutoGenerateProjectCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeEntryHoursFormatId() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.TimeEntryHoursFormatIdColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeEntryHoursFormatId' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.TimeEntryHoursFormatIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowPercentageInTimesheet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowPercentageInTimesheetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowPercentageInTimesheet' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowPercentageInTimesheetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnablePasswordComplexity() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.EnablePasswordComplexityColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnablePasswordComplexity' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.EnablePasswordComplexityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowClientDepartmentInProject() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowClientDepartmentInProjectColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowClientDepartmentInProject' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowClientDepartmentInProjectColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowEntryDateInInvoiceReport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowEntryDateInInvoiceReportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowEntryDateInInvoiceReport' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowEntryDateInInvoiceReportColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimesheetSort() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.TimesheetSortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimesheetSort' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.TimesheetSortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowCostCenterInTimesheetBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowCostCenterInTimesheetByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowCostCenterInTimesheetBy' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowCostCenterInTimesheetByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowCopyTimesheetButton() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowCopyTimesheetButtonColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowCopyTimesheetButton' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowCopyTimesheetButtonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowCopyActivitiesButtonInTimesheet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowCopyActivitiesButtonInTimesheetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowCopyActivitiesButtonInTimesheet' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowCopyActivitiesButtonInTimesheetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowProjectNameInTask() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowProjectNameInTaskColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowProjectNameInTask' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowProjectNameInTaskColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowClientNameInTask() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowClientNameInTaskColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowClientNameInTask' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowClientNameInTaskColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsShowElectronicSign() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.IsShowElectronicSignColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsShowElectronicSign' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.IsShowElectronicSignColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowCompletedProjectInProjectGrid() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowCompletedProjectInProjectGridColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowCompletedProjectInProjectGrid' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowCompletedProjectInProjectGridColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowEmployeeNameInInvoiceReport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowEmployeeNameInInvoiceReportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowEmployeeNameInInvoiceReport' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowEmployeeNameInInvoiceReportColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CalculateTaskPercentageAutomatically() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.CalculateTaskPercentageAutomaticallyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalculateTaskPercentageAutomatically' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.CalculateTaskPercentageAutomaticallyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeCurrentYearInProjectCode() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.IncludeCurrentYearInProjectCodeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeCurrentYearInProjectCode' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.IncludeCurrentYearInProjectCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowAdditionalProjectInformationType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.ShowAdditionalProjectInformationTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowAdditionalProjectInformationType' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.ShowAdditionalProjectInformationTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnableOfflineTimesheet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAccountPreferences.EnableOfflineTimesheetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableOfflineTimesheet' in table 'AccountPreferences' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountPreferences.EnableOfflineTimesheetColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class AccountPreferencesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AccountPreferencesRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As AccountPreferencesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As AccountPreferencesRow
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
