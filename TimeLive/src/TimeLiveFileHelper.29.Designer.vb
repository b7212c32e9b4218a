Option Strict Off
Option Explicit On

Partial Public Class TimeLiveFileHelper
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountEmployeeTimeEntryExport() As AccountEmployeeTimeEntryExportDataTable
        Get
            Return Me.tableAccountEmployeeTimeEntryExport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountEmployeeTimeEntryImport() As AccountEmployeeTimeEntryImportDataTable
        Get
            Return Me.tableAccountEmployeeTimeEntryImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountEmployee() As vueAccountEmployeeDataTable
        Get
            Return Me.tablevueAccountEmployee
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountProject() As AccountProjectDataTable
        Get
            Return Me.tableAccountProject
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountProjectTask() As vueAccountProjectTaskDataTable
        Get
            Return Me.tablevueAccountProjectTask
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountWorkType() As AccountWorkTypeDataTable
        Get
            Return Me.tableAccountWorkType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountExpenseEntryExport() As AccountExpenseEntryExportDataTable
        Get
            Return Me.tableAccountExpenseEntryExport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountExpenseEntryImport() As AccountExpenseEntryImportDataTable
        Get
            Return Me.tableAccountExpenseEntryImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountExpenseType() As AccountExpenseTypeDataTable
        Get
            Return Me.tableAccountExpenseType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountExpense() As AccountExpenseDataTable
        Get
            Return Me.tableAccountExpense
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vueAccountCurrency() As vueAccountCurrencyDataTable
        Get
            Return Me.tablevueAccountCurrency
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountPaymentMethod() As AccountPaymentMethodDataTable
        Get
            Return Me.tableAccountPaymentMethod
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountTaxZone() As AccountTaxZoneDataTable
        Get
            Return Me.tableAccountTaxZone
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountProjectTaskExport() As AccountProjectTaskExportDataTable
        Get
            Return Me.tableAccountProjectTaskExport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountProjectTaskImport() As AccountProjectTaskImportDataTable
        Get
            Return Me.tableAccountProjectTaskImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountPriority() As AccountPriorityDataTable
        Get
            Return Me.tableAccountPriority
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountTaskType() As AccountTaskTypeDataTable
        Get
            Return Me.tableAccountTaskType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountProjectMilestone() As AccountProjectMilestoneDataTable
        Get
            Return Me.tableAccountProjectMilestone
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SystemProjectBillingRateType() As SystemProjectBillingRateTypeDataTable
        Get
            Return Me.tableSystemProjectBillingRateType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountProjectTaskEmployeeExport() As AccountProjectTaskEmployeeExportDataTable
        Get
            Return Me.tableAccountProjectTaskEmployeeExport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountProjectTaskEmployeeImport() As AccountProjectTaskEmployeeImportDataTable
        Get
            Return Me.tableAccountProjectTaskEmployeeImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountProjectEmployeeExport() As AccountProjectEmployeeExportDataTable
        Get
            Return Me.tableAccountProjectEmployeeExport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountProjectEmployeeImport() As AccountProjectEmployeeImportDataTable
        Get
            Return Me.tableAccountProjectEmployeeImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountProjectRoleExport() As AccountProjectRoleExportDataTable
        Get
            Return Me.tableAccountProjectRoleExport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountProjectRoleImport() As AccountProjectRoleImportDataTable
        Get
            Return Me.tableAccountProjectRoleImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountPartyExportQB() As AccountPartyExportQBDataTable
        Get
            Return Me.tableAccountPartyExportQB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountEmployeeExportQB() As AccountEmployeeExportQBDataTable
        Get
            Return Me.tableAccountEmployeeExportQB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountEmployeeTimeEntryExportQB() As AccountEmployeeTimeEntryExportQBDataTable
        Get
            Return Me.tableAccountEmployeeTimeEntryExportQB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountExpenseEntryExportQB() As AccountExpenseEntryExportQBDataTable
        Get
            Return Me.tableAccountExpenseEntryExportQB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountWorkingDayType() As AccountWorkingDayTypeDataTable
        Get
            Return Me.tableAccountWorkingDayType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountCostCenter() As AccountCostCenterDataTable
        Get
            Return Me.tableAccountCostCenter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountEmployeeTimeOffRequestImport() As AccountEmployeeTimeOffRequestImportDataTable
        Get
            Return Me.tableAccountEmployeeTimeOffRequestImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountTimeOffType() As AccountTimeOffTypeDataTable
        Get
            Return Me.tableAccountTimeOffType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountEmployeeTimeOffRequestExport() As AccountEmployeeTimeOffRequestExportDataTable
        Get
            Return Me.tableAccountEmployeeTimeOffRequestExport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountEmployeeTimeEntryExportForOfflineTimesheet() As AccountEmployeeTimeEntryExportForOfflineTimesheetDataTable
        Get
            Return Me.tableAccountEmployeeTimeEntryExportForOfflineTimesheet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountEmployeeTimeOffImport() As AccountEmployeeTimeOffImportDataTable
        Get
            Return Me.tableAccountEmployeeTimeOffImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountEmployeeTimeOffExport() As AccountEmployeeTimeOffExportDataTable
        Get
            Return Me.tableAccountEmployeeTimeOffExport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountEmployeeTimeOffRequestWithoutProjectImport() As AccountEmployeeTimeOffRequestWithoutProjectImportDataTable
        Get
            Return Me.tableAccountEmployeeTimeOffRequestWithoutProjectImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountEmployeeTimeOffRequestWithoutProjectExport() As AccountEmployeeTimeOffRequestWithoutProjectExportDataTable
        Get
            Return Me.tableAccountEmployeeTimeOffRequestWithoutProjectExport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountApprovalType() As AccountApprovalTypeDataTable
        Get
            Return Me.tableAccountApprovalType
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
        Dim cln As TimeLiveFileHelper = CType(MyBase.Clone,TimeLiveFileHelper)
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
    Private Sub InitClass()
        Me.DataSetName = "TimeLiveFileHelper"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/TimeLiveFileHelper.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAccountPartyExport = New AccountPartyExportDataTable()
        MyBase.Tables.Add(Me.tableAccountPartyExport)
        Me.tableAccountPartyImport = New AccountPartyImportDataTable()
        MyBase.Tables.Add(Me.tableAccountPartyImport)
        Me.tableAccountEmployeeExport = New AccountEmployeeExportDataTable()
        MyBase.Tables.Add(Me.tableAccountEmployeeExport)
        Me.tableAccountEmployeeImport = New AccountEmployeeImportDataTable()
        MyBase.Tables.Add(Me.tableAccountEmployeeImport)
        Me.tableAccountDepartment = New AccountDepartmentDataTable()
        MyBase.Tables.Add(Me.tableAccountDepartment)
        Me.tableAccountLocation = New AccountLocationDataTable()
        MyBase.Tables.Add(Me.tableAccountLocation)
        Me.tableAccountRole = New AccountRoleDataTable()
        MyBase.Tables.Add(Me.tableAccountRole)
        Me.tableAccountDepartmentExport = New AccountDepartmentExportDataTable()
        MyBase.Tables.Add(Me.tableAccountDepartmentExport)
        Me.tableAccountDepartmentImport = New AccountDepartmentImportDataTable()
        MyBase.Tables.Add(Me.tableAccountDepartmentImport)
        Me.tableAccountProjectExport = New AccountProjectExportDataTable()
        MyBase.Tables.Add(Me.tableAccountProjectExport)
        Me.tableAccountProjectImport = New AccountProjectImportDataTable()
        MyBase.Tables.Add(Me.tableAccountProjectImport)
        Me.tableAccountProjectType = New AccountProjectTypeDataTable()
        MyBase.Tables.Add(Me.tableAccountProjectType)
        Me.tableAccountBillingType = New AccountBillingTypeDataTable()
        MyBase.Tables.Add(Me.tableAccountBillingType)
        Me.tableAccountStatus = New AccountStatusDataTable()
        MyBase.Tables.Add(Me.tableAccountStatus)
        Me.tableSystemCountry = New SystemCountryDataTable()
        MyBase.Tables.Add(Me.tableSystemCountry)
        Me.tableAccountEmployeeTimeEntryExport = New AccountEmployeeTimeEntryExportDataTable()
        MyBase.Tables.Add(Me.tableAccountEmployeeTimeEntryExport)
        Me.tableAccountEmployeeTimeEntryImport = New AccountEmployeeTimeEntryImportDataTable()
        MyBase.Tables.Add(Me.tableAccountEmployeeTimeEntryImport)
        Me.tablevueAccountEmployee = New vueAccountEmployeeDataTable()
        MyBase.Tables.Add(Me.tablevueAccountEmployee)
        Me.tableAccountProject = New AccountProjectDataTable()
        MyBase.Tables.Add(Me.tableAccountProject)
        Me.tablevueAccountProjectTask = New vueAccountProjectTaskDataTable()
        MyBase.Tables.Add(Me.tablevueAccountProjectTask)
        Me.tableAccountWorkType = New AccountWorkTypeDataTable()
        MyBase.Tables.Add(Me.tableAccountWorkType)
        Me.tableAccountExpenseEntryExport = New AccountExpenseEntryExportDataTable()
        MyBase.Tables.Add(Me.tableAccountExpenseEntryExport)
        Me.tableAccountExpenseEntryImport = New AccountExpenseEntryImportDataTable()
        MyBase.Tables.Add(Me.tableAccountExpenseEntryImport)
        Me.tableAccountExpenseType = New AccountExpenseTypeDataTable()
        MyBase.Tables.Add(Me.tableAccountExpenseType)
        Me.tableAccountExpense = New AccountExpenseDataTable()
        MyBase.Tables.Add(Me.tableAccountExpense)
        Me.tablevueAccountCurrency = New vueAccountCurrencyDataTable()
        MyBase.Tables.Add(Me.tablevueAccountCurrency)
        Me.tableAccountPaymentMethod = New AccountPaymentMethodDataTable()
        MyBase.Tables.Add(Me.tableAccountPaymentMethod)
        Me.tableAccountTaxZone = New AccountTaxZoneDataTable()
        MyBase.Tables.Add(Me.tableAccountTaxZone)
        Me.tableAccountProjectTaskExport = New AccountProjectTaskExportDataTable()
        MyBase.Tables.Add(Me.tableAccountProjectTaskExport)
        Me.tableAccountProjectTaskImport = New AccountProjectTaskImportDataTable()
        MyBase.Tables.Add(Me.tableAccountProjectTaskImport)
        Me.tableAccountPriority = New AccountPriorityDataTable()
        MyBase.Tables.Add(Me.tableAccountPriority)
        Me.tableAccountTaskType = New AccountTaskTypeDataTable()
        MyBase.Tables.Add(Me.tableAccountTaskType)
        Me.tableAccountProjectMilestone = New AccountProjectMilestoneDataTable()
        MyBase.Tables.Add(Me.tableAccountProjectMilestone)
        Me.tableSystemProjectBillingRateType = New SystemProjectBillingRateTypeDataTable()
        MyBase.Tables.Add(Me.tableSystemProjectBillingRateType)
        Me.tableAccountProjectTaskEmployeeExport = New AccountProjectTaskEmployeeExportDataTable()
        MyBase.Tables.Add(Me.tableAccountProjectTaskEmployeeExport)
        Me.tableAccountProjectTaskEmployeeImport = New AccountProjectTaskEmployeeImportDataTable()
        MyBase.Tables.Add(Me.tableAccountProjectTaskEmployeeImport)
        Me.tableAccountProjectEmployeeExport = New AccountProjectEmployeeExportDataTable()
        MyBase.Tables.Add(Me.tableAccountProjectEmployeeExport)
        Me.tableAccountProjectEmployeeImport = New AccountProjectEmployeeImportDataTable()
        MyBase.Tables.Add(Me.tableAccountProjectEmployeeImport)
        Me.tableAccountProjectRoleExport = New AccountProjectRoleExportDataTable()
        MyBase.Tables.Add(Me.tableAccountProjectRoleExport)
        Me.tableAccountProjectRoleImport = New AccountProjectRoleImportDataTable()
        MyBase.Tables.Add(Me.tableAccountProjectRoleImport)
        Me.tableAccountPartyExportQB = New AccountPartyExportQBDataTable()
        MyBase.Tables.Add(Me.tableAccountPartyExportQB)
        Me.tableAccountEmployeeExportQB = New AccountEmployeeExportQBDataTable()
        MyBase.Tables.Add(Me.tableAccountEmployeeExportQB)
        Me.tableAccountEmployeeTimeEntryExportQB = New AccountEmployeeTimeEntryExportQBDataTable()
        MyBase.Tables.Add(Me.tableAccountEmployeeTimeEntryExportQB)
        Me.tableAccountExpenseEntryExportQB = New AccountExpenseEntryExportQBDataTable()
        MyBase.Tables.Add(Me.tableAccountExpenseEntryExportQB)
        Me.tableAccountWorkingDayType = New AccountWorkingDayTypeDataTable()
        MyBase.Tables.Add(Me.tableAccountWorkingDayType)
        Me.tableAccountCostCenter = New AccountCostCenterDataTable()
        MyBase.Tables.Add(Me.tableAccountCostCenter)
        Me.tableAccountEmployeeTimeOffRequestImport = New AccountEmployeeTimeOffRequestImportDataTable()
        MyBase.Tables.Add(Me.tableAccountEmployeeTimeOffRequestImport)
        Me.tableAccountTimeOffType = New AccountTimeOffTypeDataTable()
        MyBase.Tables.Add(Me.tableAccountTimeOffType)
        Me.tableAccountEmployeeTimeOffRequestExport = New AccountEmployeeTimeOffRequestExportDataTable()
        MyBase.Tables.Add(Me.tableAccountEmployeeTimeOffRequestExport)
        Me.tableAccountEmployeeTimeEntryExportForOfflineTimesheet = New AccountEmployeeTimeEntryExportForOfflineTimesheetDataTable()
        MyBase.Tables.Add(Me.tableAccountEmployeeTimeEntryExportForOfflineTimesheet)
        Me.tableAccountEmployeeTimeOffImport = New AccountEmployeeTimeOffImportDataTable()
        MyBase.Tables.Add(Me.tableAccountEmployeeTimeOffImport)
        Me.tableAccountEmployeeTimeOffExport = New AccountEmployeeTimeOffExportDataTable()
        MyBase.Tables.Add(Me.tableAccountEmployeeTimeOffExport)
        Me.tableAccountEmployeeTimeOffRequestWithoutProjectImport = New AccountEmployeeTimeOffRequestWithoutProjectImportDataTable()
        MyBase.Tables.Add(Me.tableAccountEmployeeTimeOffRequestWithoutProjectImport)
        Me.tableAccountEmployeeTimeOffRequestWithoutProjectExport = New AccountEmployeeTimeOffRequestWithoutProjectExportDataTable()
        MyBase.Tables.Add(Me.tableAccountEmployeeTimeOffRequestWithoutProjectExport)
        Me.tableAccountApprovalType = New AccountApprovalTypeDataTable()
        MyBase.Tables.Add(Me.tableAccountApprovalType)
        Me.relationFK_AccountProjectMilestone_AccountProject1 = New Global.System.Data.DataRelation("FK_AccountProjectMilestone_AccountProject1", New Global.System.Data.DataColumn() {Me.tableAccountProject.AccountProjectIdColumn}, New Global.System.Data.DataColumn() {Me.tableAccountProjectMilestone.AccountProjectIdColumn}, false)
        Me.Relations.Add(Me.relationFK_AccountProjectMilestone_AccountProject1)
    End Sub
    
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
        Dim ds As TimeLiveFileHelper = New TimeLiveFileHelper()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountPartyExportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountPartyExportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountPartyImportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountPartyImportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountEmployeeExportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountEmployeeExportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountEmployeeImportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountEmployeeImportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountDepartmentRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountDepartmentRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountLocationRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountLocationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountDepartmentExportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountDepartmentExportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountDepartmentImportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountDepartmentImportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountProjectExportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountProjectExportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountProjectImportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountProjectImportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountBillingTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountBillingTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountEmployeeTimeEntryExportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountEmployeeTimeEntryExportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountEmployeeTimeEntryImportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountEmployeeTimeEntryImportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountProjectRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountProjectRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountExpenseEntryExportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountExpenseEntryExportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountExpenseEntryImportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountExpenseEntryImportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountExpenseTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountExpenseTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountExpenseRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountExpenseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountPaymentMethodRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountPaymentMethodRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountPriorityRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountPriorityRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountProjectMilestoneRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountProjectMilestoneRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountProjectTaskEmployeeExportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountProjectTaskEmployeeExportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountProjectTaskEmployeeImportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountProjectTaskEmployeeImportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountProjectEmployeeExportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountProjectEmployeeExportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountProjectEmployeeImportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountProjectEmployeeImportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountProjectRoleExportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountProjectRoleExportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountProjectRoleImportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountProjectRoleImportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountPartyExportQBRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountPartyExportQBRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountEmployeeExportQBRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountEmployeeExportQBRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountEmployeeTimeEntryExportQBRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountEmployeeTimeEntryExportQBRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountExpenseEntryExportQBRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountExpenseEntryExportQBRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountCostCenterRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountCostCenterRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountEmployeeTimeOffRequestImportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountEmployeeTimeOffRequestImportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountEmployeeTimeOffRequestExportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountEmployeeTimeOffRequestExportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountEmployeeTimeEntryExportForOfflineTimesheetRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountEmployeeTimeEntryExportForOfflineTimesheetRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountEmployeeTimeOffImportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountEmployeeTimeOffImportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountEmployeeTimeOffExportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountEmployeeTimeOffExportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountEmployeeTimeOffRequestWithoutProjectImportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountEmployeeTimeOffRequestWithoutProjectImportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountEmployeeTimeOffRequestWithoutProjectExportRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountEmployeeTimeOffRequestWithoutProjectExportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountApprovalTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountApprovalTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountEmployeeTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountEmployeeTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountTimeOffPolicyRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountTimeOffPolicyRowChangeEvent)
    
End Class
