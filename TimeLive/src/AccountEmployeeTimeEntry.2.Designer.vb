Partial Public Class AccountEmployeeTimeEntry
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AccountEmployeeTimeEntry")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeEntryDataTable(ds.Tables("AccountEmployeeTimeEntry")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryWithLastStatusGrouped")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryWithLastStatusGroupedDataTable(ds.Tables("vueAccountEmployeeTimeEntryWithLastStatusGrouped")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeEntryApprovalProject")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeEntryApprovalProjectDataTable(ds.Tables("AccountEmployeeTimeEntryApprovalProject")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryPeriod")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryPeriodDataTable(ds.Tables("vueAccountEmployeeTimeEntryPeriod")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryPeriodApprovalDetail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryPeriodApprovalDetailDataTable(ds.Tables("vueAccountEmployeeTimeEntryPeriodApprovalDetail")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeEntryPeriod")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeEntryPeriodDataTable(ds.Tables("AccountEmployeeTimeEntryPeriod")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryForApproval")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryForApprovalDataTable(ds.Tables("vueAccountEmployeeTimeEntryForApproval")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryApprovalWithProject")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryApprovalWithProjectDataTable(ds.Tables("vueAccountEmployeeTimeEntryApprovalWithProject")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryWithApprovalStatus")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryWithApprovalStatusDataTable(ds.Tables("vueAccountEmployeeTimeEntryWithApprovalStatus")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryWithStatusGrouped")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryWithStatusGroupedDataTable(ds.Tables("vueAccountEmployeeTimeEntryWithStatusGrouped")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryWithStatus")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryWithStatusDataTable(ds.Tables("vueAccountEmployeeTimeEntryWithStatus")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeEntryViewType")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeEntryViewTypeDataTable(ds.Tables("AccountEmployeeTimeEntryViewType")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingForEMail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryApprovalPendingForEMailDataTable(ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingForEMail")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForAdministrator")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForAdministratorDataTable(ds.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForAdministrator")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForEmployeeManager")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForEmployeeManagerDataTable(ds.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForEmployeeManager")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForProjectManager")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForProjectManagerDataTable(ds.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForProjectManager")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForTeamLead")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForTeamLeadDataTable(ds.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForTeamLead")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeEntryPeriodList")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeEntryPeriodListDataTable(ds.Tables("AccountEmployeeTimeEntryPeriodList")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingForTimeOff")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryApprovalPendingForTimeOffDataTable(ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingForTimeOff")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeEntryPeriodStartDate")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeEntryPeriodStartDateDataTable(ds.Tables("AccountEmployeeTimeEntryPeriodStartDate")))
            End If
            If (Not (ds.Tables("AccountEmployeeTimeEntryPeriodEndDate")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeTimeEntryPeriodEndDateDataTable(ds.Tables("AccountEmployeeTimeEntryPeriodEndDate")))
            End If
            If (Not (ds.Tables("vueTimesheetPendingForApproval")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimesheetPendingForApprovalDataTable(ds.Tables("vueTimesheetPendingForApproval")))
            End If
            If (Not (ds.Tables("vueTimesheetEntriesForApproval")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimesheetEntriesForApprovalDataTable(ds.Tables("vueTimesheetEntriesForApproval")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryForQB")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryForQBDataTable(ds.Tables("vueAccountEmployeeTimeEntryForQB")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryForEmail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryForEmailDataTable(ds.Tables("vueAccountEmployeeTimeEntryForEmail")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGrouped")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedDataTable(ds.Tables("vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGrouped")))
            End If
            If (Not (ds.Tables("vueTimesheetSummaryPendingApprovalForEmailWithPreference")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimesheetSummaryPendingApprovalForEmailWithPreferenceDataTable(ds.Tables("vueTimesheetSummaryPendingApprovalForEmailWithPreference")))
            End If
            If (Not (ds.Tables("vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGrouped")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedDataTable(ds.Tables("vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGrouped")))
            End If
            If (Not (ds.Tables("vueTimesheetOverdueNotificationWithPreference")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimesheetOverdueNotificationWithPreferenceDataTable(ds.Tables("vueTimesheetOverdueNotificationWithPreference")))
            End If
            If (Not (ds.Tables("vueTimesheetOverdueNotificationWithPreferenceForAdministrator")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimesheetOverdueNotificationWithPreferenceForAdministratorDataTable(ds.Tables("vueTimesheetOverdueNotificationWithPreferenceForAdministrator")))
            End If
            If (Not (ds.Tables("vueTimesheetOverdueNotificationWithPreferenceForEmployeeManager")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerDataTable(ds.Tables("vueTimesheetOverdueNotificationWithPreferenceForEmployeeManager")))
            End If
            If (Not (ds.Tables("vueTimesheetOverdueNotificationWithPreferenceForProjectManager")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimesheetOverdueNotificationWithPreferenceForProjectManagerDataTable(ds.Tables("vueTimesheetOverdueNotificationWithPreferenceForProjectManager")))
            End If
            If (Not (ds.Tables("vueTimesheetOverdueNotificationWithPreferenceForTeamLead")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimesheetOverdueNotificationWithPreferenceForTeamLeadDataTable(ds.Tables("vueTimesheetOverdueNotificationWithPreferenceForTeamLead")))
            End If
            If (Not (ds.Tables("vueTimesheetDueNotificationEmailWithPreference")) Is Nothing) Then
                MyBase.Tables.Add(New vueTimesheetDueNotificationEmailWithPreferenceDataTable(ds.Tables("vueTimesheetDueNotificationEmailWithPreference")))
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
        Me.tableAccountEmployeeTimeEntry = CType(MyBase.Tables("AccountEmployeeTimeEntry"),AccountEmployeeTimeEntryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeTimeEntry) Is Nothing) Then
                Me.tableAccountEmployeeTimeEntry.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryWithLastStatusGrouped = CType(MyBase.Tables("vueAccountEmployeeTimeEntryWithLastStatusGrouped"),vueAccountEmployeeTimeEntryWithLastStatusGroupedDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryWithLastStatusGrouped) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryWithLastStatusGrouped.InitVars
            End If
        End If
        Me.tableAccountEmployeeTimeEntryApprovalProject = CType(MyBase.Tables("AccountEmployeeTimeEntryApprovalProject"),AccountEmployeeTimeEntryApprovalProjectDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeTimeEntryApprovalProject) Is Nothing) Then
                Me.tableAccountEmployeeTimeEntryApprovalProject.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryPeriod = CType(MyBase.Tables("vueAccountEmployeeTimeEntryPeriod"),vueAccountEmployeeTimeEntryPeriodDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryPeriod) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryPeriod.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail = CType(MyBase.Tables("vueAccountEmployeeTimeEntryPeriodApprovalDetail"),vueAccountEmployeeTimeEntryPeriodApprovalDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryPeriodApprovalDetail.InitVars
            End If
        End If
        Me.tableAccountEmployeeTimeEntryPeriod = CType(MyBase.Tables("AccountEmployeeTimeEntryPeriod"),AccountEmployeeTimeEntryPeriodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeTimeEntryPeriod) Is Nothing) Then
                Me.tableAccountEmployeeTimeEntryPeriod.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryForApproval = CType(MyBase.Tables("vueAccountEmployeeTimeEntryForApproval"),vueAccountEmployeeTimeEntryForApprovalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryForApproval) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryForApproval.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryApprovalWithProject = CType(MyBase.Tables("vueAccountEmployeeTimeEntryApprovalWithProject"),vueAccountEmployeeTimeEntryApprovalWithProjectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryApprovalWithProject) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryApprovalWithProject.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryWithApprovalStatus = CType(MyBase.Tables("vueAccountEmployeeTimeEntryWithApprovalStatus"),vueAccountEmployeeTimeEntryWithApprovalStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryWithApprovalStatus) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryWithApprovalStatus.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryWithStatusGrouped = CType(MyBase.Tables("vueAccountEmployeeTimeEntryWithStatusGrouped"),vueAccountEmployeeTimeEntryWithStatusGroupedDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryWithStatusGrouped) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryWithStatusGrouped.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryWithStatus = CType(MyBase.Tables("vueAccountEmployeeTimeEntryWithStatus"),vueAccountEmployeeTimeEntryWithStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryWithStatus) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryWithStatus.InitVars
            End If
        End If
        Me.tableAccountEmployeeTimeEntryViewType = CType(MyBase.Tables("AccountEmployeeTimeEntryViewType"),AccountEmployeeTimeEntryViewTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeTimeEntryViewType) Is Nothing) Then
                Me.tableAccountEmployeeTimeEntryViewType.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryApprovalPendingForEMail = CType(MyBase.Tables("vueAccountEmployeeTimeEntryApprovalPendingForEMail"),vueAccountEmployeeTimeEntryApprovalPendingForEMailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryApprovalPendingForEMail) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryApprovalPendingForEMail.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForAdministrator = CType(MyBase.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForAdministrator"),vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForAdministratorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForAdministrator) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForAdministrator.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForEmployeeManager = CType(MyBase.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForEmployeeManager"),vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForEmployeeManagerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForEmployeeManager) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForEmployeeManager.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForProjectManager = CType(MyBase.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForProjectManager"),vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForProjectManagerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForProjectManager) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForProjectManager.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForTeamLead = CType(MyBase.Tables("vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForTeamLead"),vueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForTeamLeadDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForTeamLead) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryPendingNotificationEmailWithPreferenceForTeamLead.InitVars
            End If
        End If
        Me.tableAccountEmployeeTimeEntryPeriodList = CType(MyBase.Tables("AccountEmployeeTimeEntryPeriodList"),AccountEmployeeTimeEntryPeriodListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeTimeEntryPeriodList) Is Nothing) Then
                Me.tableAccountEmployeeTimeEntryPeriodList.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryApprovalPendingForTimeOff = CType(MyBase.Tables("vueAccountEmployeeTimeEntryApprovalPendingForTimeOff"),vueAccountEmployeeTimeEntryApprovalPendingForTimeOffDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryApprovalPendingForTimeOff) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryApprovalPendingForTimeOff.InitVars
            End If
        End If
        Me.tableAccountEmployeeTimeEntryPeriodStartDate = CType(MyBase.Tables("AccountEmployeeTimeEntryPeriodStartDate"),AccountEmployeeTimeEntryPeriodStartDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeTimeEntryPeriodStartDate) Is Nothing) Then
                Me.tableAccountEmployeeTimeEntryPeriodStartDate.InitVars
            End If
        End If
        Me.tableAccountEmployeeTimeEntryPeriodEndDate = CType(MyBase.Tables("AccountEmployeeTimeEntryPeriodEndDate"),AccountEmployeeTimeEntryPeriodEndDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeTimeEntryPeriodEndDate) Is Nothing) Then
                Me.tableAccountEmployeeTimeEntryPeriodEndDate.InitVars
            End If
        End If
        Me.tablevueTimesheetPendingForApproval = CType(MyBase.Tables("vueTimesheetPendingForApproval"),vueTimesheetPendingForApprovalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueTimesheetPendingForApproval) Is Nothing) Then
                Me.tablevueTimesheetPendingForApproval.InitVars
            End If
        End If
        Me.tablevueTimesheetEntriesForApproval = CType(MyBase.Tables("vueTimesheetEntriesForApproval"),vueTimesheetEntriesForApprovalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueTimesheetEntriesForApproval) Is Nothing) Then
                Me.tablevueTimesheetEntriesForApproval.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryForQB = CType(MyBase.Tables("vueAccountEmployeeTimeEntryForQB"),vueAccountEmployeeTimeEntryForQBDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryForQB) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryForQB.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryForEmail = CType(MyBase.Tables("vueAccountEmployeeTimeEntryForEmail"),vueAccountEmployeeTimeEntryForEmailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryForEmail) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryForEmail.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGrouped = CType(MyBase.Tables("vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGrouped"),vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGrouped) Is Nothing) Then
                Me.tablevueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGrouped.InitVars
            End If
        End If
        Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference = CType(MyBase.Tables("vueTimesheetSummaryPendingApprovalForEmailWithPreference"),vueTimesheetSummaryPendingApprovalForEmailWithPreferenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference) Is Nothing) Then
                Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreference.InitVars
            End If
        End If
        Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreferenceGrouped = CType(MyBase.Tables("vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGrouped"),vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreferenceGrouped) Is Nothing) Then
                Me.tablevueTimesheetSummaryPendingApprovalForEmailWithPreferenceGrouped.InitVars
            End If
        End If
        Me.tablevueTimesheetOverdueNotificationWithPreference = CType(MyBase.Tables("vueTimesheetOverdueNotificationWithPreference"),vueTimesheetOverdueNotificationWithPreferenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueTimesheetOverdueNotificationWithPreference) Is Nothing) Then
                Me.tablevueTimesheetOverdueNotificationWithPreference.InitVars
            End If
        End If
        Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator = CType(MyBase.Tables("vueTimesheetOverdueNotificationWithPreferenceForAdministrator"),vueTimesheetOverdueNotificationWithPreferenceForAdministratorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator) Is Nothing) Then
                Me.tablevueTimesheetOverdueNotificationWithPreferenceForAdministrator.InitVars
            End If
        End If
        Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager = CType(MyBase.Tables("vueTimesheetOverdueNotificationWithPreferenceForEmployeeManager"),vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager) Is Nothing) Then
                Me.tablevueTimesheetOverdueNotificationWithPreferenceForEmployeeManager.InitVars
            End If
        End If
        Me.tablevueTimesheetOverdueNotificationWithPreferenceForProjectManager = CType(MyBase.Tables("vueTimesheetOverdueNotificationWithPreferenceForProjectManager"),vueTimesheetOverdueNotificationWithPreferenceForProjectManagerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueTimesheetOverdueNotificationWithPreferenceForProjectManager) Is Nothing) Then
                Me.tablevueTimesheetOverdueNotificationWithPreferenceForProjectManager.InitVars
            End If
        End If
        Me.tablevueTimesheetOverdueNotificationWithPreferenceForTeamLead = CType(MyBase.Tables("vueTimesheetOverdueNotificationWithPreferenceForTeamLead"),vueTimesheetOverdueNotificationWithPreferenceForTeamLeadDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueTimesheetOverdueNotificationWithPreferenceForTeamLead) Is Nothing) Then
                Me.tablevueTimesheetOverdueNotificationWithPreferenceForTeamLead.InitVars
            End If
        End If
        Me.tablevueTimesheetDueNotificationEmailWithPreference = CType(MyBase.Tables("vueTimesheetDueNotificationEmailWithPreference"),vueTimesheetDueNotificationEmailWithPreferenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueTimesheetDueNotificationEmailWithPreference) Is Nothing) Then
                Me.tablevueTimesheetDueNotificationEmailWithPreference.InitVars
            End If
        End If
        Me.relationFK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryPeriod = Me.Relations("FK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryPeriod")
        Me.relationFK_AccountEmployeeTimeEntryApprovalProject_AccountEmployeeTimeEntryPeriod = Me.Relations("FK_AccountEmployeeTimeEntryApprovalProject_AccountEmployeeTimeEntryPeriod")
        Me.relationFK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryPeriod1 = Me.Relations("FK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryPeriod1")
        Me.relationFK_AccountEmployeeTimeEntryApprovalProject_AccountEmployeeTimeEntryPeriod1 = Me.Relations("FK_AccountEmployeeTimeEntryApprovalProject_AccountEmployeeTimeEntryPeriod1")
        Me.relationFK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryApprovalProject = Me.Relations("FK_AccountEmployeeTimeEntry_AccountEmployeeTimeEntryApprovalProject")
    End Sub
    
End Class
