Partial Public Class AccountExpenseEntry
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("vueAccountExpenseEntryStatus")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryStatusDataTable(ds.Tables("vueAccountExpenseEntryStatus")))
            End If
            If (Not (ds.Tables("AccountEmployeeExpenseSheet")) Is Nothing) Then
                MyBase.Tables.Add(New AccountEmployeeExpenseSheetDataTable(ds.Tables("AccountEmployeeExpenseSheet")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeExpenseSheet")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeExpenseSheetDataTable(ds.Tables("vueAccountEmployeeExpenseSheet")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryApprovedEmailGroup")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryApprovedEmailGroupDataTable(ds.Tables("vueAccountExpenseEntryApprovedEmailGroup")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryRejectedEmailGroup")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryRejectedEmailGroupDataTable(ds.Tables("vueAccountExpenseEntryRejectedEmailGroup")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheet")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetDataTable(ds.Tables("vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheet")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetAndApproverEmployees")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetAndApproverEmployeesDataTable(ds.Tables("vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetAndApproverEmployees")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryWithLastStatusReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryWithLastStatusReadOnlyDataTable(ds.Tables("vueAccountExpenseEntryWithLastStatusReadOnly")))
            End If
            If (Not (ds.Tables("vueAccountReimbursementCurrency")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountReimbursementCurrencyDataTable(ds.Tables("vueAccountReimbursementCurrency")))
            End If
            If (Not (ds.Tables("vueAccountEmployeeExpenseSheetApprovalDetail")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountEmployeeExpenseSheetApprovalDetailDataTable(ds.Tables("vueAccountEmployeeExpenseSheetApprovalDetail")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryForQB")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryForQBDataTable(ds.Tables("vueAccountExpenseEntryForQB")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryApprovalPendingSummary")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryApprovalPendingSummaryDataTable(ds.Tables("vueAccountExpenseEntryApprovalPendingSummary")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupedDataTable(ds.Tables("vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryApprovalPendingEmailInstantWithPreference")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceDataTable(ds.Tables("vueAccountExpenseEntryApprovalPendingEmailInstantWithPreference")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceGrouped")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceGroupedDataTable(ds.Tables("vueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceGrouped")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryRejectedEmailToApprover")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryRejectedEmailToApproverDataTable(ds.Tables("vueAccountExpenseEntryRejectedEmailToApprover")))
            End If
            If (Not (ds.Tables("vueAccountExpenseEntryApprovedEmailToApprover")) Is Nothing) Then
                MyBase.Tables.Add(New vueAccountExpenseEntryApprovedEmailToApproverDataTable(ds.Tables("vueAccountExpenseEntryApprovedEmailToApprover")))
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
        Me.tablevueAccountExpenseEntryStatus = CType(MyBase.Tables("vueAccountExpenseEntryStatus"),vueAccountExpenseEntryStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntryStatus) Is Nothing) Then
                Me.tablevueAccountExpenseEntryStatus.InitVars
            End If
        End If
        Me.tableAccountEmployeeExpenseSheet = CType(MyBase.Tables("AccountEmployeeExpenseSheet"),AccountEmployeeExpenseSheetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountEmployeeExpenseSheet) Is Nothing) Then
                Me.tableAccountEmployeeExpenseSheet.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeExpenseSheet = CType(MyBase.Tables("vueAccountEmployeeExpenseSheet"),vueAccountEmployeeExpenseSheetDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeExpenseSheet) Is Nothing) Then
                Me.tablevueAccountEmployeeExpenseSheet.InitVars
            End If
        End If
        Me.tablevueAccountExpenseEntryApprovedEmailGroup = CType(MyBase.Tables("vueAccountExpenseEntryApprovedEmailGroup"),vueAccountExpenseEntryApprovedEmailGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntryApprovedEmailGroup) Is Nothing) Then
                Me.tablevueAccountExpenseEntryApprovedEmailGroup.InitVars
            End If
        End If
        Me.tablevueAccountExpenseEntryRejectedEmailGroup = CType(MyBase.Tables("vueAccountExpenseEntryRejectedEmailGroup"),vueAccountExpenseEntryRejectedEmailGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntryRejectedEmailGroup) Is Nothing) Then
                Me.tablevueAccountExpenseEntryRejectedEmailGroup.InitVars
            End If
        End If
        Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheet = CType(MyBase.Tables("vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheet"),vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheet) Is Nothing) Then
                Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheet.InitVars
            End If
        End If
        Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetAndApproverEmployees = CType(MyBase.Tables("vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetAndApproverEmployees"),vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetAndApproverEmployeesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetAndApproverEmployees) Is Nothing) Then
                Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetAndApproverEmployees.InitVars
            End If
        End If
        Me.tablevueAccountExpenseEntryWithLastStatusReadOnly = CType(MyBase.Tables("vueAccountExpenseEntryWithLastStatusReadOnly"),vueAccountExpenseEntryWithLastStatusReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntryWithLastStatusReadOnly) Is Nothing) Then
                Me.tablevueAccountExpenseEntryWithLastStatusReadOnly.InitVars
            End If
        End If
        Me.tablevueAccountReimbursementCurrency = CType(MyBase.Tables("vueAccountReimbursementCurrency"),vueAccountReimbursementCurrencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountReimbursementCurrency) Is Nothing) Then
                Me.tablevueAccountReimbursementCurrency.InitVars
            End If
        End If
        Me.tablevueAccountEmployeeExpenseSheetApprovalDetail = CType(MyBase.Tables("vueAccountEmployeeExpenseSheetApprovalDetail"),vueAccountEmployeeExpenseSheetApprovalDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountEmployeeExpenseSheetApprovalDetail) Is Nothing) Then
                Me.tablevueAccountEmployeeExpenseSheetApprovalDetail.InitVars
            End If
        End If
        Me.tablevueAccountExpenseEntryForQB = CType(MyBase.Tables("vueAccountExpenseEntryForQB"),vueAccountExpenseEntryForQBDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntryForQB) Is Nothing) Then
                Me.tablevueAccountExpenseEntryForQB.InitVars
            End If
        End If
        Me.tablevueAccountExpenseEntryApprovalPendingSummary = CType(MyBase.Tables("vueAccountExpenseEntryApprovalPendingSummary"),vueAccountExpenseEntryApprovalPendingSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntryApprovalPendingSummary) Is Nothing) Then
                Me.tablevueAccountExpenseEntryApprovalPendingSummary.InitVars
            End If
        End If
        Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped = CType(MyBase.Tables("vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped"),vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupedDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped) Is Nothing) Then
                Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped.InitVars
            End If
        End If
        Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference = CType(MyBase.Tables("vueAccountExpenseEntryApprovalPendingEmailInstantWithPreference"),vueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference) Is Nothing) Then
                Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference.InitVars
            End If
        End If
        Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceGrouped = CType(MyBase.Tables("vueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceGrouped"),vueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceGroupedDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceGrouped) Is Nothing) Then
                Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceGrouped.InitVars
            End If
        End If
        Me.tablevueAccountExpenseEntryRejectedEmailToApprover = CType(MyBase.Tables("vueAccountExpenseEntryRejectedEmailToApprover"),vueAccountExpenseEntryRejectedEmailToApproverDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntryRejectedEmailToApprover) Is Nothing) Then
                Me.tablevueAccountExpenseEntryRejectedEmailToApprover.InitVars
            End If
        End If
        Me.tablevueAccountExpenseEntryApprovedEmailToApprover = CType(MyBase.Tables("vueAccountExpenseEntryApprovedEmailToApprover"),vueAccountExpenseEntryApprovedEmailToApproverDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevueAccountExpenseEntryApprovedEmailToApprover) Is Nothing) Then
                Me.tablevueAccountExpenseEntryApprovedEmailToApprover.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "AccountExpenseEntry"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AccountExpenseEntry.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablevueAccountExpenseEntryStatus = New vueAccountExpenseEntryStatusDataTable()
        MyBase.Tables.Add(Me.tablevueAccountExpenseEntryStatus)
        Me.tableAccountEmployeeExpenseSheet = New AccountEmployeeExpenseSheetDataTable()
        MyBase.Tables.Add(Me.tableAccountEmployeeExpenseSheet)
        Me.tablevueAccountEmployeeExpenseSheet = New vueAccountEmployeeExpenseSheetDataTable()
        MyBase.Tables.Add(Me.tablevueAccountEmployeeExpenseSheet)
        Me.tablevueAccountExpenseEntryApprovedEmailGroup = New vueAccountExpenseEntryApprovedEmailGroupDataTable()
        MyBase.Tables.Add(Me.tablevueAccountExpenseEntryApprovedEmailGroup)
        Me.tablevueAccountExpenseEntryRejectedEmailGroup = New vueAccountExpenseEntryRejectedEmailGroupDataTable()
        MyBase.Tables.Add(Me.tablevueAccountExpenseEntryRejectedEmailGroup)
        Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheet = New vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetDataTable()
        MyBase.Tables.Add(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheet)
        Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetAndApproverEmployees = New vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetAndApproverEmployeesDataTable()
        MyBase.Tables.Add(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetAndApproverEmployees)
        Me.tablevueAccountExpenseEntryWithLastStatusReadOnly = New vueAccountExpenseEntryWithLastStatusReadOnlyDataTable()
        MyBase.Tables.Add(Me.tablevueAccountExpenseEntryWithLastStatusReadOnly)
        Me.tablevueAccountReimbursementCurrency = New vueAccountReimbursementCurrencyDataTable()
        MyBase.Tables.Add(Me.tablevueAccountReimbursementCurrency)
        Me.tablevueAccountEmployeeExpenseSheetApprovalDetail = New vueAccountEmployeeExpenseSheetApprovalDetailDataTable()
        MyBase.Tables.Add(Me.tablevueAccountEmployeeExpenseSheetApprovalDetail)
        Me.tablevueAccountExpenseEntryForQB = New vueAccountExpenseEntryForQBDataTable()
        MyBase.Tables.Add(Me.tablevueAccountExpenseEntryForQB)
        Me.tablevueAccountExpenseEntryApprovalPendingSummary = New vueAccountExpenseEntryApprovalPendingSummaryDataTable()
        MyBase.Tables.Add(Me.tablevueAccountExpenseEntryApprovalPendingSummary)
        Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped = New vueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupedDataTable()
        MyBase.Tables.Add(Me.tablevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped)
        Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference = New vueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceDataTable()
        MyBase.Tables.Add(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference)
        Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceGrouped = New vueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceGroupedDataTable()
        MyBase.Tables.Add(Me.tablevueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceGrouped)
        Me.tablevueAccountExpenseEntryRejectedEmailToApprover = New vueAccountExpenseEntryRejectedEmailToApproverDataTable()
        MyBase.Tables.Add(Me.tablevueAccountExpenseEntryRejectedEmailToApprover)
        Me.tablevueAccountExpenseEntryApprovedEmailToApprover = New vueAccountExpenseEntryApprovedEmailToApproverDataTable()
        MyBase.Tables.Add(Me.tablevueAccountExpenseEntryApprovedEmailToApprover)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountExpenseEntryStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAccountEmployeeExpenseSheet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountEmployeeExpenseSheet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountExpenseEntryApprovedEmailGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountExpenseEntryRejectedEmailGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGroupByExpenseSheetAndApproverEmployees() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountExpenseEntryWithLastStatusReadOnly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountReimbursementCurrency() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountEmployeeExpenseSheetApprovalDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountExpenseEntryForQB() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountExpenseEntryApprovalPendingSummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountExpenseEntryApprovalPendingEmailWithPreferenceGrouped() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountExpenseEntryApprovalPendingEmailInstantWithPreference() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountExpenseEntryApprovalPendingEmailInstantWithPreferenceGrouped() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountExpenseEntryRejectedEmailToApprover() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializevueAccountExpenseEntryApprovedEmailToApprover() As Boolean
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
        Dim ds As AccountExpenseEntry = New AccountExpenseEntry()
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
End Class
