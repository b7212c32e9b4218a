' Sets up a typed DataSet for time-entry data. InitClass fills the Tables collection with
' thirty-four typed tables, then links the period, approval-project and time-entry tables with
' five relations on their id columns. The relations are built without constraints, so they only
' support navigation between parent and child rows. Every ShouldSerialize function returns False,
' so designer serialization skips the per-table properties, and SchemaChanged reruns InitVars when
' a collection item is removed. The shared GetTypedDataSetSchema adds the dataset's schema to a
' schema set unless a schema already registered under the same namespace passes a byte comparison
' with it, and returns a wrapper type that accepts any element from that namespace.
Partial Class AccountEmployeeTimeEntry
    Inherits System.Data.DataSet

    ''' <summary>
    ''' Builds the schema in a fixed order: dataset-level settings first, then each table is created
    ''' and added, and only then the relations. That order matters because every DataRelation is
    ''' built from column objects of tables that must already exist. Tables.Add raises an error if a
    ''' table with the same name is already in the collection, so each table type must bring a
    ''' distinct name. The order of the Add calls also fixes each table's index in Tables.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()
        ' DataSetName and Namespace become the root element name and target namespace when the
        ' dataset is written as XML or schema. GetTypedDataSetSchema below relies on that
        ' namespace, both for its xs:any element and for finding already registered schemas.
        Me.DataSetName = "AccountEmployeeTimeEntry"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AccountEmployeeTimeEntry.xsd"
        ' With EnforceConstraints True, constraints defined inside the tables, such as unique
        ' keys, are checked as rows change. The relations below add no constraints, because each
        ' is created with its last argument False.
        Me.EnforceConstraints = True
        ' IncludeSchema writes the full schema together with the data when the dataset is
        ' serialized, so a reader can rebuild all tables and relations from the stream alone.
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table field is assigned before its Add call, so the field and the Tables entry
        ' refer to the same object. Rows loaded through Tables are therefore visible through the
        ' field.
        Me.tableAccountEmployeeTimeEntry = New AccountEmployeeTimeEntryDataTable()
        MyBase.Tables.Add(Me.tableAccountEmployeeTimeEntry)
        Me.tablevueAccountEmployeeTimeEntryWithLastStatusGrouped = New vueAccountEmployeeTimeEntryWithLastStatusGroupedDataTable()
        MyBase.Tables.Add(Me.tablevueAccountEmployeeTimeEntryWithLastStatusGrouped)
        Me.tableAccountEmployeeTimeEntryApprovalProject = New AccountEmployeeTimeEntryApprovalProjectDataTable()
        MyBase.Tables.Add(Me.tableAccountEmployeeTimeEntryApprovalProject)
        Me.tablevueAccountEmployeeTimeEntryPeriod = New vueAccountEmployeeTimeEntryPeriodDataTable()
        MyBase.Tables.Add(Me.tablevueAccountEmployeeTimeEntryPeriod)
        Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail = New vueAccountEmployeeTimeEntryPeriodApprovalDetailDataTable()
        MyBase.Tables.Add(Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail)
        Me.tableAccountEmployeeTimeEntryPeriod = New AccountEmployeeTimeEntryPeriodDataTable()
        MyBase.Tables.Add(Me.tableAccountEmployeeTimeEntryPeriod)
        Me.tablevueAccountEmployeeTimeEntryForApproval = New vueAccountEmployeeTimeEntryForApprovalDataTable()
        MyBase.Tables.Add(Me.tablevueAccountEmployeeTimeEntryForApproval)
        Me.tablevueAccountEmployeeTimeEntryApprovalWithProject = New vueAccountEmployeeTimeEntryApprovalWithProjectDataTable()
        MyBase.Tables.Add(Me.tablevueAccountEmployeeTimeEntryApprovalWithProject)
        Me.tablevueAccountEmployeeTimeEntryWithApprovalStatus = New vueAccountEmployeeTimeEntryWithApprovalStatusDataTable()
        MyBase.Tables.Add(Me.tablevueAccountEmployeeTimeEntryWithApprovalStatus)
        Me.tablevueAccountEmployeeTimeEntryWithStatusGrouped = New vueAccountEmployeeTimeEntryWithStatusGroupedDataTable()
        MyBase.Tables.Add(Me.tablevueAccountEmployeeTimeEntryWithStatusGrouped)
        Me.tablevueAccountEmployeeTimeEntryWithStatus = New vueAccountEmployeeTimeEntryWithStatusDataTable()
        MyBase.Tables.Add(Me.tablevueAccountEmployeeTimeEntryWithStatus)
        Me.tableAccountEmployeeTimeEntryViewType = New AccountEmployeeTimeEntryViewTypeDataTable()
        MyBase.Tables.Add(Me.tableAccountEmployeeTimeEntryViewType)
        Me.tablevueAccountEmployeeTimeEntryApprovalPendingForEMail = New vueAccountEmployeeTimeEntryApprovalPendingForEMailDataTable()
        MyBase.Tables.Add(Me.tablevueAccountEmployeeTimeEntryApprovalPendingForEMail)
        ' The four PendingNotificationEmailWithPreference tables are separate typed tables, one
        ' per suffix (Administrator, EmployeeManager, ProjectManager, TeamLead). Each has its own
        ' row type rather than sharing one table.
        Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForAdministrator = New vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForAdministratorDataTable()
        MyBase.Tables.Add(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForAdministrator)
        Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForEmployeeManager = New vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForEmployeeManagerDataTable()
        MyBase.Tables.Add(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForEmployeeManager)
        Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForProjectManager = New vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForProjectManagerDataTable()
        MyBase.Tables.Add(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForProjectManager)
        Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForTeamLead = New vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForTeamLeadDataTable()
        MyBase.Tables.Add(Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForTeamLead)
        Me.tableAccountEmployeeTimeEntryPeriodList = New AccountEmployeeTimeEntryPeriodListDataTable()
        MyBase.Tables.Add(Me.tableAccountEmployeeTimeEntryPeriodList)
        Me.tablevueAccountEmployeeTimeEntryApprovalPendingForTimeOff = New vueAccountEmployeeTimeEntryApprovalPendingForTimeOffDataTable()
        MyBase.Tables.Add(Me.tablevueAccountEmployeeTimeEntryApprovalPendingForTimeOff)
        Me.tableAccountEmployeeTimeEntryPeriodStartDate = New AccountEmployeeTimeEntryPeriodStartDateDataTable()
        MyBase.Tables.Add(Me.tableAccountEmployeeTimeEntryPeriodStartDate)
        Me.tableAccountEmployeeTimeEntryPeriodEndDate = New AccountEmployeeTimeEntryPeriodEndDateDataTable()
        MyBase.Tables.Add(Me.tableAccountEmployeeTimeEntryPeriodEndDate)
        Me.tablevueTimesheetPendingForApproval = New vueTimesheetPendingForApprovalDataTable()
        MyBase.Tables.Add(Me.tablevueTimesheetPendingForApproval)
        Me.tablevueTimesheetEntriesForApproval = New vueTimesheetEntriesForApprovalDataTable()
        MyBase.Tables.Add(Me.tablevueTimesheetEntriesForApproval)
        Me.tablevueAccountEmployeeTimeEntryForQB = New vueAccountEmployeeTimeEntryForQBDataTable()
        MyBase.Tables.Add(Me.tablevueAccountEmployeeTimeEntryForQB)
        Me.tablevueAccountEmployeeTimeEntryForEmail = New vueAccountEmployeeTimeEntryForEmailDataTable()
        MyBase.Tables.Add(Me.tablevueAccountEmployeeTimeEntryForEmail)
        Me.tablevueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGrouped = New vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedDataTable()
        MyBase.Tables.Add(Me.tablevueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGrouped)
        Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference = New vueTimesheetSummaryPendingApprovalForEmailWithPreferenceDataTable()
        MyBase.Tables.Add(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference)
        Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreferenceGrouped = New vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedDataTable()
        MyBase.Tables.Add(Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreferenceGrouped)
        ' The overdue-notification group has the same shape as the pending group above: one
        ' general table plus four tables carrying the same role suffixes.
        Me.tablevueTimesheetOverdueNotificationWithPreference = New vueTimesheetOverdueNotificationWithPreferenceDataTable()
        MyBase.Tables.Add(Me.tablevueTimesheetOverdueNotificationWithPreference)
        Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator = New vueTimesheetOverdueNotificationWithPreferenceForAdministratorDataTable()
        MyBase.Tables.Add(Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator)
        Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager = New vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerDataTable()
        MyBase.Tables.Add(Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager)
        Me.tablevueTimesheetOverdueNotificationWithPreferenceForProjectManager = New vueTimesheetOverdueNotificationWithPreferenceForProjectManagerDataTable()
        MyBase.Tables.Add(Me.tablevueTimesheetOverdueNotificationWithPreferenceForProjectManager)
        Me.tablevueTimesheetOverdueNotificationWithPreferenceForTeamLead = New vueTimesheetOverdueNotificationWithPreferenceForTeamLeadDataTable()
        MyBase.Tables.Add(Me.tablevueTimesheetOverdueNotificationWithPreferenceForTeamLead)
        Me.tablevueTimesheetDueNotificationEmailWithPreference = New vueTimesheetDueNotificationEmailWithPreferenceDataTable()
        MyBase.Tables.Add(Me.tablevueTimesheetDueNotificationEmailWithPreference)
        ' createConstraints is False in every relation here, so no ForeignKeyConstraint is added.
        ' A time-entry row may hold a period id with no matching period row, and deleting a period
        ' row does not cascade to its entries. The relation still lets code move from a period row
        ' to its time-entry rows and back.
        Me.relationFK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryPeriod = New System.Data.DataRelation("FK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryPeriod", New System.Data.DataColumn() {Me.tableAccountEmployeeTimeEntryPeriod.AccountEmployeeTimeEntryPeriodIdColumn}, New System.Data.DataColumn() {Me.tableAccountEmployeeTimeEntry.AccountEmployeeTimeEntryPeriodIdColumn}, False)
        Me.Relations.Add(Me.relationFK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryPeriod)
        Me.relationFK_AccountEmployeeTimeEntryApprovalProject_AccountEmployeeTimeEntryPeriod = New System.Data.DataRelation("FK_AccountEmployeeTimeEntryApprovalProject_AccountEmployeeTimeEntryPeriod", New System.Data.DataColumn() {Me.tableAccountEmployeeTimeEntryPeriod.AccountEmployeeTimeEntryPeriodIdColumn}, New System.Data.DataColumn() {Me.tableAccountEmployeeTimeEntryApprovalProject.AccountEmployeeTimeEntryPeriodIdColumn}, False)
        Me.Relations.Add(Me.relationFK_AccountEmployeeTimeEntryApprovalProject_AccountEmployeeTimeEntryPeriod)
        ' Uses the same child column as the first relation, but with the PeriodList table as
        ' parent. The trailing 1 keeps the relation name distinct, since Relations.Add rejects a
        ' duplicate name. Because neither relation creates a constraint, a child row does not have
        ' to find a parent in both tables.
        Me.relationFK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryPeriod1 = New System.Data.DataRelation("FK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryPeriod1", New System.Data.DataColumn() {Me.tableAccountEmployeeTimeEntryPeriodList.AccountEmployeeTimeEntryPeriodIdColumn}, New System.Data.DataColumn() {Me.tableAccountEmployeeTimeEntry.AccountEmployeeTimeEntryPeriodIdColumn}, False)
        Me.Relations.Add(Me.relationFK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryPeriod1)
        Me.relationFK_AccountEmployeeTimeEntryApprovalProject_AccountEmployeeTimeEntryPeriod1 = New System.Data.DataRelation("FK_AccountEmployeeTimeEntryApprovalProject_AccountEmployeeTimeEntryPeriod1", New System.Data.DataColumn() {Me.tableAccountEmployeeTimeEntryPeriodList.AccountEmployeeTimeEntryPeriodIdColumn}, New System.Data.DataColumn() {Me.tableAccountEmployeeTimeEntryApprovalProject.AccountEmployeeTimeEntryPeriodIdColumn}, False)
        Me.Relations.Add(Me.relationFK_AccountEmployeeTimeEntryApprovalProject_AccountEmployeeTimeEntryPeriod1)
        ' ApprovalProject is a child of both period tables and a parent of time entries. A time
        ' entry can therefore be reached from a period either directly or through its approval
        ' project row.
        Me.relationFK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryApprovalProject = New System.Data.DataRelation("FK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryApprovalProject", New System.Data.DataColumn() {Me.tableAccountEmployeeTimeEntryApprovalProject.AccountEmployeeTimeEntryApprovalProjectIdColumn}, New System.Data.DataColumn() {Me.tableAccountEmployeeTimeEntry.AccountEmployeeTimeEntryApprovalProjectIdColumn}, False)
        Me.Relations.Add(Me.relationFK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryApprovalProject)
    End Sub

    ''' <summary>
    ''' Functions named ShouldSerialize plus a property name are looked up by System.ComponentModel
    ''' designer serialization, even when private. Returning False tells it not to write that
    ''' property's value. The leading underscore is part of the name as it stands, so the function
    ''' pairs only with a member spelled exactly that way.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerialize_AccountEmployeeTimeEntry() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueAccountEmployeeTimeEntryWithLastStatusGrouped() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Skipping this property in designer serialization does not touch the two relations where this
    ''' table is child and the one where it is parent, since those live in the Relations collection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeAccountEmployeeTimeEntryApprovalProject() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueAccountEmployeeTimeEntryPeriod() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueAccountEmployeeTimeEntryPeriodApprovalDetail() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' This table is the parent of two relations set up in InitClass. Returning False here affects
    ''' only designer serialization of the property, not the rows or the relations.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeAccountEmployeeTimeEntryPeriod() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueAccountEmployeeTimeEntryForApproval() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueAccountEmployeeTimeEntryApprovalWithProject() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueAccountEmployeeTimeEntryWithApprovalStatus() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueAccountEmployeeTimeEntryWithStatusGrouped() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueAccountEmployeeTimeEntryWithStatus() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeAccountEmployeeTimeEntryViewType() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueAccountEmployeeTimeEntryApprovalPendingForEMail() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForAdministrator() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForEmployeeManager() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForProjectManager() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForTeamLead() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' PeriodList is the second parent table for the same period-id child columns. Like every other
    ''' table property, it is kept out of designer serialization.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeAccountEmployeeTimeEntryPeriodList() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueAccountEmployeeTimeEntryApprovalPendingForTimeOff() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeAccountEmployeeTimeEntryPeriodStartDate() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeAccountEmployeeTimeEntryPeriodEndDate() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueTimesheetPendingForApproval() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueTimesheetEntriesForApproval() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueAccountEmployeeTimeEntryForQB() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueAccountEmployeeTimeEntryForEmail() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGrouped() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueTimesheetSummaryPendingApprovalForEmailWithPreference() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueTimesheetSummaryPendingApprovalForEmailWithPreferenceGrouped() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueTimesheetOverdueNotificationWithPreference() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueTimesheetOverdueNotificationWithPreferenceForAdministrator() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueTimesheetOverdueNotificationWithPreferenceForProjectManager() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueTimesheetOverdueNotificationWithPreferenceForTeamLead() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Last of thirty-four functions, which match one for one the thirty-four tables added in
    ''' InitClass.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializevueTimesheetDueNotificationEmailWithPreference() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Its signature matches a collection-change event handler. Only a Remove action leads to
    ''' InitVars; Add and Refresh actions are ignored.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            ' The handler runs only for removals, so whatever InitVars computes is recomputed
            ' against the reduced collection.
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Shared, so it works without an existing instance. It builds a fresh dataset only to read its
    ''' namespace and schema. The returned type declares no columns itself: its sequence holds a
    ''' single xs:any, and the real definitions come from the schema registered in xs. The same
    ''' wrapper object is returned whether or not a schema gets added.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        ' The fresh instance supplies only the namespace and the schema; its rows are never read.
        Dim ds As AccountEmployeeTimeEntry = New AccountEmployeeTimeEntry()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        ' Setting Namespace on xs:any lets any element from the dataset's namespace appear in the
        ' sequence.
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' GetSchemaSerializable yields the schema as an XmlSchema object. Its TargetNamespace is
        ' the key used to look for an already registered copy in xs.
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When xs holds nothing under that namespace, the comparison is skipped and the schema is
        ' added directly below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' s1 is written once and holds this dataset's schema bytes. s2 is reused for each
                ' registered schema in turn.
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 before each write, so bytes left from a previous,
                    ' longer schema cannot remain and throw off the length check.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Unequal lengths rule out a match without reading any bytes.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        ' Each pass reads one byte from each stream. The loop stops at the end of
                        ' s1 or at the first pair that differs. For two 500-byte streams that
                        ' first differ at the 40th byte, it stops with Position 40, not 500, so no
                        ' match is reported.
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        ' Reaching the end of s1 counts as a match. The wrapper is returned
                        ' without adding a second copy of the schema, and the Finally block still
                        ' runs before the return.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                ' This block runs on the early Return as well as after the loop finishes, so both
                ' memory streams are closed on every path out of the Try.
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        ' Reached when xs has no schema under the namespace, or when none of the registered ones
        ' passed the comparison. The dataset's schema is then added to the set before the wrapper
        ' is returned.
        xs.Add(dsSchema)
        Return type
    End Function
End Class
