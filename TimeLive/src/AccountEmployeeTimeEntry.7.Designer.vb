Option Strict Off
Option Explicit On

Partial Public Class AccountEmployeeTimeEntry
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountEmployeeTimeEntryApprovalPendingForTimeOffDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow
            Get
                Return CType(Me.Rows(index),vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRowChanging As vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRowChanged As vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRowDeleting As vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRowDeleted As vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow(ByVal row As vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow( _
                    ByVal AccountEmployeeTimeEntryId As Integer,  _
                    ByVal AccountEmployeeId As Integer,  _
                    ByVal TimeEntryDate As Date,  _
                    ByVal StartTime As Date,  _
                    ByVal EndTime As Date,  _
                    ByVal TotalTime As Date,  _
                    ByVal Description As String,  _
                    ByVal Approved As Boolean,  _
                    ByVal AdministratorApproved As Boolean,  _
                    ByVal CreatedOn As Date,  _
                    ByVal Rejected As Boolean,  _
                    ByVal Submitted As Boolean,  _
                    ByVal IsTimeOff As Boolean,  _
                    ByVal Hours As Double,  _
                    ByVal AccountTimeOffTypeId As Global.System.Guid,  _
                    ByVal AccountEmployeeTimeOffRequestId As Global.System.Guid,  _
                    ByVal ApprovalTypeName As String,  _
                    ByVal AccountApprovalTypeId As Integer,  _
                    ByVal AccountApprovalPathId As Integer,  _
                    ByVal SystemApproverTypeId As Short,  _
                    ByVal AccountExternalUserId As Integer,  _
                    ByVal ApprovalPathSequence As Byte,  _
                    ByVal EmployeeManagerId As Integer,  _
                    ByVal ModifiedOn As Date,  _
                    ByVal TimeSheetApprovalId As Integer,  _
                    ByVal ApprovedByEmployeeId As Integer,  _
                    ByVal ApprovedOn As Date,  _
                    ByVal Comments As String,  _
                    ByVal IsReject As Boolean,  _
                    ByVal MaxApprovalPathSequence As Byte,  _
                    ByVal TimeEntryAccountEmployeeId As Integer,  _
                    ByVal EmployeeName As String,  _
                    ByVal EMailAddress As String,  _
                    ByVal AccountTimeOffType As String,  _
                    ByVal TotalMinutes As Integer,  _
                    ByVal IsApproved As Boolean) As vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow
            Dim rowvueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow As vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow = CType(Me.NewRow,vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow)
            Dim columnValuesArray() As Object = New Object() {AccountEmployeeTimeEntryId, AccountEmployeeId, TimeEntryDate, StartTime, EndTime, TotalTime, Description, Approved, AdministratorApproved, CreatedOn, Rejected, Submitted, IsTimeOff, Hours, AccountTimeOffTypeId, AccountEmployeeTimeOffRequestId, ApprovalTypeName, AccountApprovalTypeId, AccountApprovalPathId, SystemApproverTypeId, AccountExternalUserId, ApprovalPathSequence, EmployeeManagerId, ModifiedOn, TimeSheetApprovalId, ApprovedByEmployeeId, ApprovedOn, Comments, IsReject, MaxApprovalPathSequence, TimeEntryAccountEmployeeId, EmployeeName, EMailAddress, AccountTimeOffType, TotalMinutes, IsApproved}
            rowvueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow)
            Return rowvueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vueAccountEmployeeTimeEntryApprovalPendingForTimeOffDataTable = CType(MyBase.Clone,vueAccountEmployeeTimeEntryApprovalPendingForTimeOffDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vueAccountEmployeeTimeEntryApprovalPendingForTimeOffDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAccountEmployeeTimeEntryId = MyBase.Columns("AccountEmployeeTimeEntryId")
            Me.columnAccountEmployeeId = MyBase.Columns("AccountEmployeeId")
            Me.columnTimeEntryDate = MyBase.Columns("TimeEntryDate")
            Me.columnStartTime = MyBase.Columns("StartTime")
            Me.columnEndTime = MyBase.Columns("EndTime")
            Me.columnTotalTime = MyBase.Columns("TotalTime")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnApproved = MyBase.Columns("Approved")
            Me.columnAdministratorApproved = MyBase.Columns("AdministratorApproved")
            Me.columnCreatedOn = MyBase.Columns("CreatedOn")
            Me.columnRejected = MyBase.Columns("Rejected")
            Me.columnSubmitted = MyBase.Columns("Submitted")
            Me.columnIsTimeOff = MyBase.Columns("IsTimeOff")
            Me.columnHours = MyBase.Columns("Hours")
            Me.columnAccountTimeOffTypeId = MyBase.Columns("AccountTimeOffTypeId")
            Me.columnAccountEmployeeTimeOffRequestId = MyBase.Columns("AccountEmployeeTimeOffRequestId")
            Me.columnApprovalTypeName = MyBase.Columns("ApprovalTypeName")
            Me.columnAccountApprovalTypeId = MyBase.Columns("AccountApprovalTypeId")
            Me.columnAccountApprovalPathId = MyBase.Columns("AccountApprovalPathId")
            Me.columnSystemApproverTypeId = MyBase.Columns("SystemApproverTypeId")
            Me.columnAccountExternalUserId = MyBase.Columns("AccountExternalUserId")
            Me.columnApprovalPathSequence = MyBase.Columns("ApprovalPathSequence")
            Me.columnEmployeeManagerId = MyBase.Columns("EmployeeManagerId")
            Me.columnModifiedOn = MyBase.Columns("ModifiedOn")
            Me.columnTimeSheetApprovalId = MyBase.Columns("TimeSheetApprovalId")
            Me.columnApprovedByEmployeeId = MyBase.Columns("ApprovedByEmployeeId")
            Me.columnApprovedOn = MyBase.Columns("ApprovedOn")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnIsReject = MyBase.Columns("IsReject")
            Me.columnMaxApprovalPathSequence = MyBase.Columns("MaxApprovalPathSequence")
            Me.columnTimeEntryAccountEmployeeId = MyBase.Columns("TimeEntryAccountEmployeeId")
            Me.columnEmployeeName = MyBase.Columns("EmployeeName")
            Me.columnEMailAddress = MyBase.Columns("EMailAddress")
            Me.columnAccountTimeOffType = MyBase.Columns("AccountTimeOffType")
            Me.columnTotalMinutes = MyBase.Columns("TotalMinutes")
            Me.columnIsApproved = MyBase.Columns("IsApproved")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAccountEmployeeTimeEntryId = New Global.System.Data.DataColumn("AccountEmployeeTimeEntryId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountEmployeeTimeEntryId)
            Me.columnAccountEmployeeId = New Global.System.Data.DataColumn("AccountEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountEmployeeId)
            Me.columnTimeEntryDate = New Global.System.Data.DataColumn("TimeEntryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeEntryDate)
            Me.columnStartTime = New Global.System.Data.DataColumn("StartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartTime)
            Me.columnEndTime = New Global.System.Data.DataColumn("EndTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndTime)
            Me.columnTotalTime = New Global.System.Data.DataColumn("TotalTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalTime)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnApproved = New Global.System.Data.DataColumn("Approved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApproved)
            Me.columnAdministratorApproved = New Global.System.Data.DataColumn("AdministratorApproved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdministratorApproved)
            Me.columnCreatedOn = New Global.System.Data.DataColumn("CreatedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedOn)
            Me.columnRejected = New Global.System.Data.DataColumn("Rejected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRejected)
            Me.columnSubmitted = New Global.System.Data.DataColumn("Submitted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmitted)
            Me.columnIsTimeOff = New Global.System.Data.DataColumn("IsTimeOff", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsTimeOff)
            Me.columnHours = New Global.System.Data.DataColumn("Hours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHours)
            Me.columnAccountTimeOffTypeId = New Global.System.Data.DataColumn("AccountTimeOffTypeId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountTimeOffTypeId)
            Me.columnAccountEmployeeTimeOffRequestId = New Global.System.Data.DataColumn("AccountEmployeeTimeOffRequestId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountEmployeeTimeOffRequestId)
            Me.columnApprovalTypeName = New Global.System.Data.DataColumn("ApprovalTypeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalTypeName)
            Me.columnAccountApprovalTypeId = New Global.System.Data.DataColumn("AccountApprovalTypeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountApprovalTypeId)
            Me.columnAccountApprovalPathId = New Global.System.Data.DataColumn("AccountApprovalPathId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountApprovalPathId)
            Me.columnSystemApproverTypeId = New Global.System.Data.DataColumn("SystemApproverTypeId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemApproverTypeId)
            Me.columnAccountExternalUserId = New Global.System.Data.DataColumn("AccountExternalUserId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountExternalUserId)
            Me.columnApprovalPathSequence = New Global.System.Data.DataColumn("ApprovalPathSequence", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalPathSequence)
            Me.columnEmployeeManagerId = New Global.System.Data.DataColumn("EmployeeManagerId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeManagerId)
            Me.columnModifiedOn = New Global.System.Data.DataColumn("ModifiedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedOn)
            Me.columnTimeSheetApprovalId = New Global.System.Data.DataColumn("TimeSheetApprovalId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeSheetApprovalId)
            Me.columnApprovedByEmployeeId = New Global.System.Data.DataColumn("ApprovedByEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedByEmployeeId)
            Me.columnApprovedOn = New Global.System.Data.DataColumn("ApprovedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedOn)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnIsReject = New Global.System.Data.DataColumn("IsReject", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsReject)
            Me.columnMaxApprovalPathSequence = New Global.System.Data.DataColumn("MaxApprovalPathSequence", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxApprovalPathSequence)
            Me.columnTimeEntryAccountEmployeeId = New Global.System.Data.DataColumn("TimeEntryAccountEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeEntryAccountEmployeeId)
            Me.columnEmployeeName = New Global.System.Data.DataColumn("EmployeeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeName)
            Me.columnEMailAddress = New Global.System.Data.DataColumn("EMailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailAddress)
            Me.columnAccountTimeOffType = New Global.System.Data.DataColumn("AccountTimeOffType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountTimeOffType)
            Me.columnTotalMinutes = New Global.System.Data.DataColumn("TotalMinutes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalMinutes)
            Me.columnIsApproved = New Global.System.Data.DataColumn("IsApproved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsApproved)
            Me.columnAccountEmployeeTimeEntryId.AllowDBNull = false
            Me.columnTimeEntryDate.AllowDBNull = false
            Me.columnTotalTime.AllowDBNull = false
            Me.columnDescription.MaxLength = 1000
            Me.columnApprovalTypeName.AllowDBNull = false
            Me.columnApprovalTypeName.MaxLength = 200
            Me.columnAccountApprovalTypeId.AllowDBNull = false
            Me.columnAccountApprovalPathId.AllowDBNull = false
            Me.columnSystemApproverTypeId.AllowDBNull = false
            Me.columnApprovalPathSequence.AllowDBNull = false
            Me.columnComments.MaxLength = 400
            Me.columnTimeEntryAccountEmployeeId.AllowDBNull = false
            Me.columnEmployeeName.AllowDBNull = false
            Me.columnEmployeeName.MaxLength = 301
            Me.columnEMailAddress.AllowDBNull = false
            Me.columnEMailAddress.MaxLength = 100
            Me.columnAccountTimeOffType.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow() As vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow
            Return CType(Me.NewRow,vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRowChangedEvent) Is Nothing) Then
                RaiseEvent vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRowChanged(Me, New vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRowChangeEvent(CType(e.Row,vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRowChangingEvent) Is Nothing) Then
                RaiseEvent vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRowChanging(Me, New vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRowChangeEvent(CType(e.Row,vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRowDeletedEvent) Is Nothing) Then
                RaiseEvent vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRowDeleted(Me, New vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRowChangeEvent(CType(e.Row,vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRowDeletingEvent) Is Nothing) Then
                RaiseEvent vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRowDeleting(Me, New vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRowChangeEvent(CType(e.Row,vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow(ByVal row As vueAccountEmployeeTimeEntryApprovalPendingForTimeOffRow)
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
            attribute2.FixedValue = "vueAccountEmployeeTimeEntryApprovalPendingForTimeOffDataTable"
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
    Partial Public Class AccountEmployeeTimeEntryPeriodStartDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of AccountEmployeeTimeEntryPeriodStartDateRow)
        
        Private columnTimeEntryStartDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AccountEmployeeTimeEntryPeriodStartDate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountEmployeeTimeEntryPeriodStartDateRowChanging As AccountEmployeeTimeEntryPeriodStartDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountEmployeeTimeEntryPeriodStartDateRowChanged As AccountEmployeeTimeEntryPeriodStartDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountEmployeeTimeEntryPeriodStartDateRowDeleting As AccountEmployeeTimeEntryPeriodStartDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountEmployeeTimeEntryPeriodStartDateRowDeleted As AccountEmployeeTimeEntryPeriodStartDateRowChangeEventHandler
        
    End Class
    
End Class
