Partial Public Class AccountEmployeeTimeOffRequest
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountEmployeeTimeOffRequestDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueAccountEmployeeTimeOffRequestRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountEmployeeTimeOffRequestRowDeleting As vueAccountEmployeeTimeOffRequestRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountEmployeeTimeOffRequestRowDeleted As vueAccountEmployeeTimeOffRequestRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvueAccountEmployeeTimeOffRequestRow(ByVal row As vueAccountEmployeeTimeOffRequestRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvueAccountEmployeeTimeOffRequestRow( _
                    ByVal AccountTimeOffType As String,  _
                    ByVal AccountEmployeeTimeOffRequestId As System.Guid,  _
                    ByVal AccountTimeOffTypeId As System.Guid,  _
                    ByVal RequestSubmitDate As Date,  _
                    ByVal HoursOff As Double,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal InApproval As Boolean,  _
                    ByVal Approved As Boolean,  _
                    ByVal Rejected As Boolean,  _
                    ByVal Description As String,  _
                    ByVal ApprovedOn As Date,  _
                    ByVal ApprovedBy As Integer,  _
                    ByVal DayOff As Double,  _
                    ByVal CreatedByEmployee As Integer,  _
                    ByVal CreatedOn As Date,  _
                    ByVal ModifiedByEmployeeId As Integer,  _
                    ByVal ModifiedOn As Date,  _
                    ByVal AccountId As Integer,  _
                    ByVal IsTimeOffRequestRequired As Boolean,  _
                    ByVal AccountEmployeeId As Integer,  _
                    ByVal EmployeeName As String,  _
                    ByVal ApprovalStatus As String,  _
                    ByVal Earned As Double,  _
                    ByVal Consume As Double,  _
                    ByVal Available As Double,  _
                    ByVal LastEarnedDate As Date,  _
                    ByVal CarryForward As Double,  _
                    ByVal LastResetDate As Date) As vueAccountEmployeeTimeOffRequestRow
            Dim rowvueAccountEmployeeTimeOffRequestRow As vueAccountEmployeeTimeOffRequestRow = CType(Me.NewRow,vueAccountEmployeeTimeOffRequestRow)
            Dim columnValuesArray() As Object = New Object() {AccountTimeOffType, AccountEmployeeTimeOffRequestId, AccountTimeOffTypeId, RequestSubmitDate, HoursOff, StartDate, EndDate, InApproval, Approved, Rejected, Description, ApprovedOn, ApprovedBy, DayOff, CreatedByEmployee, CreatedOn, ModifiedByEmployeeId, ModifiedOn, AccountId, IsTimeOffRequestRequired, AccountEmployeeId, EmployeeName, ApprovalStatus, Earned, Consume, Available, LastEarnedDate, CarryForward, LastResetDate}
            rowvueAccountEmployeeTimeOffRequestRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvueAccountEmployeeTimeOffRequestRow)
            Return rowvueAccountEmployeeTimeOffRequestRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vueAccountEmployeeTimeOffRequestDataTable = CType(MyBase.Clone,vueAccountEmployeeTimeOffRequestDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vueAccountEmployeeTimeOffRequestDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAccountTimeOffType = MyBase.Columns("AccountTimeOffType")
            Me.columnAccountEmployeeTimeOffRequestId = MyBase.Columns("AccountEmployeeTimeOffRequestId")
            Me.columnAccountTimeOffTypeId = MyBase.Columns("AccountTimeOffTypeId")
            Me.columnRequestSubmitDate = MyBase.Columns("RequestSubmitDate")
            Me.columnHoursOff = MyBase.Columns("HoursOff")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnEndDate = MyBase.Columns("EndDate")
            Me.columnInApproval = MyBase.Columns("InApproval")
            Me.columnApproved = MyBase.Columns("Approved")
            Me.columnRejected = MyBase.Columns("Rejected")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnApprovedOn = MyBase.Columns("ApprovedOn")
            Me.columnApprovedBy = MyBase.Columns("ApprovedBy")
            Me.columnDayOff = MyBase.Columns("DayOff")
            Me.columnCreatedByEmployee = MyBase.Columns("CreatedByEmployee")
            Me.columnCreatedOn = MyBase.Columns("CreatedOn")
            Me.columnModifiedByEmployeeId = MyBase.Columns("ModifiedByEmployeeId")
            Me.columnModifiedOn = MyBase.Columns("ModifiedOn")
            Me.columnAccountId = MyBase.Columns("AccountId")
            Me.columnIsTimeOffRequestRequired = MyBase.Columns("IsTimeOffRequestRequired")
            Me.columnAccountEmployeeId = MyBase.Columns("AccountEmployeeId")
            Me.columnEmployeeName = MyBase.Columns("EmployeeName")
            Me.columnApprovalStatus = MyBase.Columns("ApprovalStatus")
            Me.columnEarned = MyBase.Columns("Earned")
            Me.columnConsume = MyBase.Columns("Consume")
            Me.columnAvailable = MyBase.Columns("Available")
            Me.columnLastEarnedDate = MyBase.Columns("LastEarnedDate")
            Me.columnCarryForward = MyBase.Columns("CarryForward")
            Me.columnLastResetDate = MyBase.Columns("LastResetDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAccountTimeOffType = New Global.System.Data.DataColumn("AccountTimeOffType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountTimeOffType)
            Me.columnAccountEmployeeTimeOffRequestId = New Global.System.Data.DataColumn("AccountEmployeeTimeOffRequestId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountEmployeeTimeOffRequestId)
            Me.columnAccountTimeOffTypeId = New Global.System.Data.DataColumn("AccountTimeOffTypeId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountTimeOffTypeId)
            Me.columnRequestSubmitDate = New Global.System.Data.DataColumn("RequestSubmitDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestSubmitDate)
            Me.columnHoursOff = New Global.System.Data.DataColumn("HoursOff", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoursOff)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnEndDate = New Global.System.Data.DataColumn("EndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDate)
            Me.columnInApproval = New Global.System.Data.DataColumn("InApproval", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInApproval)
            Me.columnApproved = New Global.System.Data.DataColumn("Approved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApproved)
            Me.columnRejected = New Global.System.Data.DataColumn("Rejected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRejected)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnApprovedOn = New Global.System.Data.DataColumn("ApprovedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedOn)
            Me.columnApprovedBy = New Global.System.Data.DataColumn("ApprovedBy", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedBy)
            Me.columnDayOff = New Global.System.Data.DataColumn("DayOff", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayOff)
            Me.columnCreatedByEmployee = New Global.System.Data.DataColumn("CreatedByEmployee", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedByEmployee)
            Me.columnCreatedOn = New Global.System.Data.DataColumn("CreatedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedOn)
            Me.columnModifiedByEmployeeId = New Global.System.Data.DataColumn("ModifiedByEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedByEmployeeId)
            Me.columnModifiedOn = New Global.System.Data.DataColumn("ModifiedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedOn)
            Me.columnAccountId = New Global.System.Data.DataColumn("AccountId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountId)
            Me.columnIsTimeOffRequestRequired = New Global.System.Data.DataColumn("IsTimeOffRequestRequired", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsTimeOffRequestRequired)
            Me.columnAccountEmployeeId = New Global.System.Data.DataColumn("AccountEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountEmployeeId)
            Me.columnEmployeeName = New Global.System.Data.DataColumn("EmployeeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeName)
            Me.columnApprovalStatus = New Global.System.Data.DataColumn("ApprovalStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalStatus)
            Me.columnEarned = New Global.System.Data.DataColumn("Earned", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEarned)
            Me.columnConsume = New Global.System.Data.DataColumn("Consume", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsume)
            Me.columnAvailable = New Global.System.Data.DataColumn("Available", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvailable)
            Me.columnLastEarnedDate = New Global.System.Data.DataColumn("LastEarnedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastEarnedDate)
            Me.columnCarryForward = New Global.System.Data.DataColumn("CarryForward", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarryForward)
            Me.columnLastResetDate = New Global.System.Data.DataColumn("LastResetDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastResetDate)
            Me.columnAccountTimeOffType.MaxLength = 100
            Me.columnAccountEmployeeTimeOffRequestId.AllowDBNull = false
            Me.columnAccountTimeOffTypeId.AllowDBNull = false
            Me.columnRequestSubmitDate.AllowDBNull = false
            Me.columnHoursOff.AllowDBNull = false
            Me.columnStartDate.AllowDBNull = false
            Me.columnEndDate.AllowDBNull = false
            Me.columnDescription.MaxLength = 1000
            Me.columnDayOff.AllowDBNull = false
            Me.columnAccountId.AllowDBNull = false
            Me.columnAccountEmployeeId.AllowDBNull = false
            Me.columnEmployeeName.ReadOnly = true
            Me.columnEmployeeName.MaxLength = 301
            Me.columnApprovalStatus.ReadOnly = true
            Me.columnApprovalStatus.MaxLength = 9
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvueAccountEmployeeTimeOffRequestRow() As vueAccountEmployeeTimeOffRequestRow
            Return CType(Me.NewRow,vueAccountEmployeeTimeOffRequestRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vueAccountEmployeeTimeOffRequestRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vueAccountEmployeeTimeOffRequestRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vueAccountEmployeeTimeOffRequestRowChangedEvent) Is Nothing) Then
                RaiseEvent vueAccountEmployeeTimeOffRequestRowChanged(Me, New vueAccountEmployeeTimeOffRequestRowChangeEvent(CType(e.Row,vueAccountEmployeeTimeOffRequestRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vueAccountEmployeeTimeOffRequestRowChangingEvent) Is Nothing) Then
                RaiseEvent vueAccountEmployeeTimeOffRequestRowChanging(Me, New vueAccountEmployeeTimeOffRequestRowChangeEvent(CType(e.Row,vueAccountEmployeeTimeOffRequestRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vueAccountEmployeeTimeOffRequestRowDeletedEvent) Is Nothing) Then
                RaiseEvent vueAccountEmployeeTimeOffRequestRowDeleted(Me, New vueAccountEmployeeTimeOffRequestRowChangeEvent(CType(e.Row,vueAccountEmployeeTimeOffRequestRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vueAccountEmployeeTimeOffRequestRowDeletingEvent) Is Nothing) Then
                RaiseEvent vueAccountEmployeeTimeOffRequestRowDeleting(Me, New vueAccountEmployeeTimeOffRequestRowChangeEvent(CType(e.Row,vueAccountEmployeeTimeOffRequestRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevueAccountEmployeeTimeOffRequestRow(ByVal row As vueAccountEmployeeTimeOffRequestRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AccountEmployeeTimeOffRequest = New AccountEmployeeTimeOffRequest()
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
            attribute2.FixedValue = "vueAccountEmployeeTimeOffRequestDataTable"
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
    Partial Public Class vueAccountEmployeeTimeOffRequestApprovalPendingDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueAccountEmployeeTimeOffRequestApprovalPendingRow)
        
        Private columnAccountEmployeeTimeOffRequestId As Global.System.Data.DataColumn
        
        Private columnAccountTimeOffTypeId As Global.System.Data.DataColumn
        
        Private columnTimeOffAccountEmployeeId As Global.System.Data.DataColumn
        
        Private columnRequestSubmitDate As Global.System.Data.DataColumn
        
        Private columnHoursOff As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnEndDate As Global.System.Data.DataColumn
        
        Private columnInApproval As Global.System.Data.DataColumn
        
        Private columnApproved As Global.System.Data.DataColumn
        
        Private columnRejected As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnApprovedOn As Global.System.Data.DataColumn
        
        Private columnApprovedBy As Global.System.Data.DataColumn
        
        Private columnDayOff As Global.System.Data.DataColumn
        
        Private columnCreatedOn As Global.System.Data.DataColumn
        
        Private columnAccountId As Global.System.Data.DataColumn
        
        Private columnApprovalTypeName As Global.System.Data.DataColumn
        
        Private columnAccountApprovalPathId As Global.System.Data.DataColumn
        
        Private columnSystemApproverTypeId As Global.System.Data.DataColumn
        
        Private columnAccountExternalUserId As Global.System.Data.DataColumn
        
        Private columnApprovalPathSequence As Global.System.Data.DataColumn
        
        Private columnAccountEmployeeId As Global.System.Data.DataColumn
        
        Private columnTimeOffApprovalPathId As Global.System.Data.DataColumn
        
        Private columnApprovedByEmployeeId As Global.System.Data.DataColumn
        
        Private columnApprovedOnApproval As Global.System.Data.DataColumn
        
        Private columnIsRejected As Global.System.Data.DataColumn
        
        Private columnIsApproved As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columnTimeOffApprovalTypeId As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        Private columnLastName As Global.System.Data.DataColumn
        
        Private columnFullName As Global.System.Data.DataColumn
        
        Private columnAccountTimeOffType As Global.System.Data.DataColumn
        
        Private columnIsTimeOffRequestRequired As Global.System.Data.DataColumn
        
        Private columnEMailAddress As Global.System.Data.DataColumn
        
        Private columnAccountApprovalTypeId As Global.System.Data.DataColumn
        
        Private columnMaxApprovalPathSequence As Global.System.Data.DataColumn
        
        Private columnEmployeeManagerId As Global.System.Data.DataColumn
        
        Private columnCreatedByEmployeeId As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vueAccountEmployeeTimeOffRequestApprovalPending"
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
        Public ReadOnly Property AccountEmployeeTimeOffRequestIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountEmployeeTimeOffRequestId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountTimeOffTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountTimeOffTypeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimeOffAccountEmployeeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeOffAccountEmployeeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RequestSubmitDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequestSubmitDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursOffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoursOff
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
        Public ReadOnly Property InApprovalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInApproval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApprovedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApproved
            End Get
        End Property
        
    End Class
    
End Class
