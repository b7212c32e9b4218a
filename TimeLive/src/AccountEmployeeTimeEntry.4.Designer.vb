Option Strict Off
Option Explicit On

Partial Public Class AccountEmployeeTimeEntry
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountEmployeeTimeEntryForApprovalDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueAccountEmployeeTimeEntryForApprovalRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvueAccountEmployeeTimeEntryForApprovalRow( _
                    ByVal AccountProjectId As Integer,  _
                    ByVal LeaderEmployeeId As Integer,  _
                    ByVal ProjectManagerEmployeeId As Integer,  _
                    ByVal ApprovalTypeName As String,  _
                    ByVal AccountApprovalPathId As Integer,  _
                    ByVal AccountApprovalTypeId As Integer,  _
                    ByVal SystemApproverTypeId As Short,  _
                    ByVal AccountExternalUserId As Integer,  _
                    ByVal AccountEmployeeId As Integer,  _
                    ByVal ApprovalPathSequence As Byte,  _
                    ByVal TimeSheetApprovalId As Integer,  _
                    ByVal TimeSheetApprovalPathId As Integer,  _
                    ByVal ProjectName As String,  _
                    ByVal ProjectDescription As String,  _
                    ByVal ProjectCode As String,  _
                    ByVal EmployeeName As String,  _
                    ByVal Approved As Boolean,  _
                    ByVal TimeSheetApprovalTypeId As Integer,  _
                    ByVal Comments As String,  _
                    ByVal IsReject As Boolean,  _
                    ByVal IsApproved As Boolean,  _
                    ByVal MaxApprovalPathSequence As Byte,  _
                    ByVal TimeEntryAccountEmployeeId As Integer,  _
                    ByVal AccountId As Integer,  _
                    ByVal EMailAddress As String,  _
                    ByVal Description As String,  _
                    ByVal Submitted As Boolean,  _
                    ByVal EmployeeManagerId As Integer,  _
                    ByVal TotalMinutes As Integer,  _
                    ByVal IsBillable As Boolean,  _
                    ByVal BillableTotalMinutes As Integer,  _
                    ByVal NonBillableTotalMinutes As Integer,  _
                    ByVal Rejected As Boolean,  _
                    ByVal AccountEmployeeTimeEntryId As Integer) As vueAccountEmployeeTimeEntryForApprovalRow
            Dim rowvueAccountEmployeeTimeEntryForApprovalRow As vueAccountEmployeeTimeEntryForApprovalRow = CType(Me.NewRow,vueAccountEmployeeTimeEntryForApprovalRow)
            Dim columnValuesArray() As Object = New Object() {AccountProjectId, LeaderEmployeeId, ProjectManagerEmployeeId, ApprovalTypeName, AccountApprovalPathId, AccountApprovalTypeId, SystemApproverTypeId, AccountExternalUserId, AccountEmployeeId, ApprovalPathSequence, TimeSheetApprovalId, TimeSheetApprovalPathId, ProjectName, ProjectDescription, ProjectCode, EmployeeName, Approved, TimeSheetApprovalTypeId, Comments, IsReject, IsApproved, MaxApprovalPathSequence, TimeEntryAccountEmployeeId, AccountId, EMailAddress, Description, Submitted, EmployeeManagerId, TotalMinutes, IsBillable, BillableTotalMinutes, NonBillableTotalMinutes, Rejected, AccountEmployeeTimeEntryId}
            rowvueAccountEmployeeTimeEntryForApprovalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvueAccountEmployeeTimeEntryForApprovalRow)
            Return rowvueAccountEmployeeTimeEntryForApprovalRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vueAccountEmployeeTimeEntryForApprovalDataTable = CType(MyBase.Clone,vueAccountEmployeeTimeEntryForApprovalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vueAccountEmployeeTimeEntryForApprovalDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAccountProjectId = MyBase.Columns("AccountProjectId")
            Me.columnLeaderEmployeeId = MyBase.Columns("LeaderEmployeeId")
            Me.columnProjectManagerEmployeeId = MyBase.Columns("ProjectManagerEmployeeId")
            Me.columnApprovalTypeName = MyBase.Columns("ApprovalTypeName")
            Me.columnAccountApprovalPathId = MyBase.Columns("AccountApprovalPathId")
            Me.columnAccountApprovalTypeId = MyBase.Columns("AccountApprovalTypeId")
            Me.columnSystemApproverTypeId = MyBase.Columns("SystemApproverTypeId")
            Me.columnAccountExternalUserId = MyBase.Columns("AccountExternalUserId")
            Me.columnAccountEmployeeId = MyBase.Columns("AccountEmployeeId")
            Me.columnApprovalPathSequence = MyBase.Columns("ApprovalPathSequence")
            Me.columnTimeSheetApprovalId = MyBase.Columns("TimeSheetApprovalId")
            Me.columnTimeSheetApprovalPathId = MyBase.Columns("TimeSheetApprovalPathId")
            Me.columnProjectName = MyBase.Columns("ProjectName")
            Me.columnProjectDescription = MyBase.Columns("ProjectDescription")
            Me.columnProjectCode = MyBase.Columns("ProjectCode")
            Me.columnEmployeeName = MyBase.Columns("EmployeeName")
            Me.columnApproved = MyBase.Columns("Approved")
            Me.columnTimeSheetApprovalTypeId = MyBase.Columns("TimeSheetApprovalTypeId")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnIsReject = MyBase.Columns("IsReject")
            Me.columnIsApproved = MyBase.Columns("IsApproved")
            Me.columnMaxApprovalPathSequence = MyBase.Columns("MaxApprovalPathSequence")
            Me.columnTimeEntryAccountEmployeeId = MyBase.Columns("TimeEntryAccountEmployeeId")
            Me.columnAccountId = MyBase.Columns("AccountId")
            Me.columnEMailAddress = MyBase.Columns("EMailAddress")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnSubmitted = MyBase.Columns("Submitted")
            Me.columnEmployeeManagerId = MyBase.Columns("EmployeeManagerId")
            Me.columnTotalMinutes = MyBase.Columns("TotalMinutes")
            Me.columnIsBillable = MyBase.Columns("IsBillable")
            Me.columnBillableTotalMinutes = MyBase.Columns("BillableTotalMinutes")
            Me.columnNonBillableTotalMinutes = MyBase.Columns("NonBillableTotalMinutes")
            Me.columnRejected = MyBase.Columns("Rejected")
            Me.columnAccountEmployeeTimeEntryId = MyBase.Columns("AccountEmployeeTimeEntryId")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAccountProjectId = New Global.System.Data.DataColumn("AccountProjectId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountProjectId)
            Me.columnLeaderEmployeeId = New Global.System.Data.DataColumn("LeaderEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaderEmployeeId)
            Me.columnProjectManagerEmployeeId = New Global.System.Data.DataColumn("ProjectManagerEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectManagerEmployeeId)
            Me.columnApprovalTypeName = New Global.System.Data.DataColumn("ApprovalTypeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalTypeName)
            Me.columnAccountApprovalPathId = New Global.System.Data.DataColumn("AccountApprovalPathId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountApprovalPathId)
            Me.columnAccountApprovalTypeId = New Global.System.Data.DataColumn("AccountApprovalTypeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountApprovalTypeId)
            Me.columnSystemApproverTypeId = New Global.System.Data.DataColumn("SystemApproverTypeId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemApproverTypeId)
            Me.columnAccountExternalUserId = New Global.System.Data.DataColumn("AccountExternalUserId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountExternalUserId)
            Me.columnAccountEmployeeId = New Global.System.Data.DataColumn("AccountEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountEmployeeId)
            Me.columnApprovalPathSequence = New Global.System.Data.DataColumn("ApprovalPathSequence", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalPathSequence)
            Me.columnTimeSheetApprovalId = New Global.System.Data.DataColumn("TimeSheetApprovalId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeSheetApprovalId)
            Me.columnTimeSheetApprovalPathId = New Global.System.Data.DataColumn("TimeSheetApprovalPathId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeSheetApprovalPathId)
            Me.columnProjectName = New Global.System.Data.DataColumn("ProjectName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectName)
            Me.columnProjectDescription = New Global.System.Data.DataColumn("ProjectDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectDescription)
            Me.columnProjectCode = New Global.System.Data.DataColumn("ProjectCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectCode)
            Me.columnEmployeeName = New Global.System.Data.DataColumn("EmployeeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeName)
            Me.columnApproved = New Global.System.Data.DataColumn("Approved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApproved)
            Me.columnTimeSheetApprovalTypeId = New Global.System.Data.DataColumn("TimeSheetApprovalTypeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeSheetApprovalTypeId)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnIsReject = New Global.System.Data.DataColumn("IsReject", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsReject)
            Me.columnIsApproved = New Global.System.Data.DataColumn("IsApproved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsApproved)
            Me.columnMaxApprovalPathSequence = New Global.System.Data.DataColumn("MaxApprovalPathSequence", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxApprovalPathSequence)
            Me.columnTimeEntryAccountEmployeeId = New Global.System.Data.DataColumn("TimeEntryAccountEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeEntryAccountEmployeeId)
            Me.columnAccountId = New Global.System.Data.DataColumn("AccountId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountId)
            Me.columnEMailAddress = New Global.System.Data.DataColumn("EMailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailAddress)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnSubmitted = New Global.System.Data.DataColumn("Submitted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmitted)
            Me.columnEmployeeManagerId = New Global.System.Data.DataColumn("EmployeeManagerId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeManagerId)
            Me.columnTotalMinutes = New Global.System.Data.DataColumn("TotalMinutes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalMinutes)
            Me.columnIsBillable = New Global.System.Data.DataColumn("IsBillable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsBillable)
            Me.columnBillableTotalMinutes = New Global.System.Data.DataColumn("BillableTotalMinutes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillableTotalMinutes)
            Me.columnNonBillableTotalMinutes = New Global.System.Data.DataColumn("NonBillableTotalMinutes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonBillableTotalMinutes)
            Me.columnRejected = New Global.System.Data.DataColumn("Rejected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRejected)
            Me.columnAccountEmployeeTimeEntryId = New Global.System.Data.DataColumn("AccountEmployeeTimeEntryId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountEmployeeTimeEntryId)
            Me.columnAccountProjectId.AllowDBNull = false
            Me.columnProjectManagerEmployeeId.AllowDBNull = false
            Me.columnApprovalTypeName.AllowDBNull = false
            Me.columnApprovalTypeName.MaxLength = 200
            Me.columnAccountApprovalPathId.AllowDBNull = false
            Me.columnAccountApprovalTypeId.AllowDBNull = false
            Me.columnSystemApproverTypeId.AllowDBNull = false
            Me.columnApprovalPathSequence.AllowDBNull = false
            Me.columnProjectName.AllowDBNull = false
            Me.columnProjectName.MaxLength = 100
            Me.columnProjectDescription.AllowDBNull = false
            Me.columnProjectDescription.MaxLength = 4000
            Me.columnProjectCode.AllowDBNull = false
            Me.columnProjectCode.MaxLength = 30
            Me.columnEmployeeName.AllowDBNull = false
            Me.columnEmployeeName.MaxLength = 301
            Me.columnComments.MaxLength = 400
            Me.columnTimeEntryAccountEmployeeId.AllowDBNull = false
            Me.columnAccountId.AllowDBNull = false
            Me.columnEMailAddress.AllowDBNull = false
            Me.columnEMailAddress.MaxLength = 100
            Me.columnDescription.MaxLength = 1000
            Me.columnAccountEmployeeTimeEntryId.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvueAccountEmployeeTimeEntryForApprovalRow() As vueAccountEmployeeTimeEntryForApprovalRow
            Return CType(Me.NewRow,vueAccountEmployeeTimeEntryForApprovalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vueAccountEmployeeTimeEntryForApprovalRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vueAccountEmployeeTimeEntryForApprovalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vueAccountEmployeeTimeEntryForApprovalRowChangedEvent) Is Nothing) Then
                RaiseEvent vueAccountEmployeeTimeEntryForApprovalRowChanged(Me, New vueAccountEmployeeTimeEntryForApprovalRowChangeEvent(CType(e.Row,vueAccountEmployeeTimeEntryForApprovalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vueAccountEmployeeTimeEntryForApprovalRowChangingEvent) Is Nothing) Then
                RaiseEvent vueAccountEmployeeTimeEntryForApprovalRowChanging(Me, New vueAccountEmployeeTimeEntryForApprovalRowChangeEvent(CType(e.Row,vueAccountEmployeeTimeEntryForApprovalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vueAccountEmployeeTimeEntryForApprovalRowDeletedEvent) Is Nothing) Then
                RaiseEvent vueAccountEmployeeTimeEntryForApprovalRowDeleted(Me, New vueAccountEmployeeTimeEntryForApprovalRowChangeEvent(CType(e.Row,vueAccountEmployeeTimeEntryForApprovalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vueAccountEmployeeTimeEntryForApprovalRowDeletingEvent) Is Nothing) Then
                RaiseEvent vueAccountEmployeeTimeEntryForApprovalRowDeleting(Me, New vueAccountEmployeeTimeEntryForApprovalRowChangeEvent(CType(e.Row,vueAccountEmployeeTimeEntryForApprovalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevueAccountEmployeeTimeEntryForApprovalRow(ByVal row As vueAccountEmployeeTimeEntryForApprovalRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AccountEmployeeTimeEntry = New AccountEmployeeTimeEntry()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "vueAccountEmployeeTimeEntryForApprovalDataTable"
            type.Attributes.Add(attribute2)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class vueAccountEmployeeTimeEntryApprovalWithProjectDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueAccountEmployeeTimeEntryApprovalWithProjectRow)
        
        Private columnTimeSheetApprovalId As Global.System.Data.DataColumn
        
        Private columnAccountEmployeeTimeEntryId As Global.System.Data.DataColumn
        
        Private columnTimeSheetApprovalTypeId As Global.System.Data.DataColumn
        
        Private columnTimeSheetApprovalPathId As Global.System.Data.DataColumn
        
        Private columnApprovedByEmployeeId As Global.System.Data.DataColumn
        
        Private columnApprovedOn As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columnIsReject As Global.System.Data.DataColumn
        
        Private columnIsApproved As Global.System.Data.DataColumn
        
        Private columnAccountEmployeeTimeEntryPeriodId As Global.System.Data.DataColumn
        
        Private columnAccountProjectId As Global.System.Data.DataColumn
        
        Private columnPreviousStatus As Global.System.Data.DataColumn
        
        Private columnBatchId As Global.System.Data.DataColumn
        
        Private columnProjectName As Global.System.Data.DataColumn
        
        Private columnProjectDescription As Global.System.Data.DataColumn
        
        Private columnProjectCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vueAccountEmployeeTimeEntryApprovalWithProject"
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
        Public ReadOnly Property TimeSheetApprovalIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeSheetApprovalId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountEmployeeTimeEntryIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountEmployeeTimeEntryId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimeSheetApprovalTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeSheetApprovalTypeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimeSheetApprovalPathIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeSheetApprovalPathId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApprovedByEmployeeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApprovedByEmployeeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApprovedOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApprovedOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsRejectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsReject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsApprovedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsApproved
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountEmployeeTimeEntryPeriodIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountEmployeeTimeEntryPeriodId
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountEmployeeTimeEntryApprovalWithProjectRowChanging As vueAccountEmployeeTimeEntryApprovalWithProjectRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountEmployeeTimeEntryApprovalWithProjectRowChanged As vueAccountEmployeeTimeEntryApprovalWithProjectRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountEmployeeTimeEntryApprovalWithProjectRowDeleting As vueAccountEmployeeTimeEntryApprovalWithProjectRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountEmployeeTimeEntryApprovalWithProjectRowDeleted As vueAccountEmployeeTimeEntryApprovalWithProjectRowChangeEventHandler
        
    End Class
    
End Class
