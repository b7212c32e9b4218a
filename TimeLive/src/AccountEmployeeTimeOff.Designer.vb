Option Strict Off
Option Explicit On

Partial Public Class AccountEmployeeTimeOff
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountEmployeeTimeOffDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueAccountEmployeeTimeOffRow)
        
        Private columnAccountTimeOffType As Global.System.Data.DataColumn
        
        Private columnAccountEmployeeTimeOffId As Global.System.Data.DataColumn
        
        Private columnAccountEmployeeId As Global.System.Data.DataColumn
        
        Private columnAccountId As Global.System.Data.DataColumn
        
        Private columnAccountTimeOffTypeId As Global.System.Data.DataColumn
        
        Private columnEarned As Global.System.Data.DataColumn
        
        Private columnConsume As Global.System.Data.DataColumn
        
        Private columnAvailable As Global.System.Data.DataColumn
        
        Private columnLastEarnedDate As Global.System.Data.DataColumn
        
        Private columnIsTimeOffRequestRequired As Global.System.Data.DataColumn
        
        Private columnCarryForward As Global.System.Data.DataColumn
        
        Private columnAccountTimeOffPolicy As Global.System.Data.DataColumn
        
        Private columnMasterTimeOffPolicyId As Global.System.Data.DataColumn
        
        Private columnAccountTimeOffPolicyId As Global.System.Data.DataColumn
        
        Private columnLastResetDate As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountEmployeeTimeOffRowChanging As vueAccountEmployeeTimeOffRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountEmployeeTimeOffRowChanged As vueAccountEmployeeTimeOffRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountEmployeeTimeOffRowDeleting As vueAccountEmployeeTimeOffRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountEmployeeTimeOffRowDeleted As vueAccountEmployeeTimeOffRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvueAccountEmployeeTimeOffRow( _
                    ByVal AccountTimeOffType As String,  _
                    ByVal AccountEmployeeTimeOffId As System.Guid,  _
                    ByVal AccountEmployeeId As Integer,  _
                    ByVal AccountId As Integer,  _
                    ByVal AccountTimeOffTypeId As System.Guid,  _
                    ByVal Earned As Double,  _
                    ByVal Consume As Double,  _
                    ByVal Available As Double,  _
                    ByVal LastEarnedDate As Date,  _
                    ByVal IsTimeOffRequestRequired As Boolean,  _
                    ByVal CarryForward As Double,  _
                    ByVal AccountTimeOffPolicy As String,  _
                    ByVal MasterTimeOffPolicyId As System.Guid,  _
                    ByVal AccountTimeOffPolicyId As System.Guid,  _
                    ByVal LastResetDate As Date) As vueAccountEmployeeTimeOffRow
            Dim rowvueAccountEmployeeTimeOffRow As vueAccountEmployeeTimeOffRow = CType(Me.NewRow,vueAccountEmployeeTimeOffRow)
            Dim columnValuesArray() As Object = New Object() {AccountTimeOffType, AccountEmployeeTimeOffId, AccountEmployeeId, AccountId, AccountTimeOffTypeId, Earned, Consume, Available, LastEarnedDate, IsTimeOffRequestRequired, CarryForward, AccountTimeOffPolicy, MasterTimeOffPolicyId, AccountTimeOffPolicyId, LastResetDate}
            rowvueAccountEmployeeTimeOffRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvueAccountEmployeeTimeOffRow)
            Return rowvueAccountEmployeeTimeOffRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAccountEmployeeTimeOffId(ByVal AccountEmployeeTimeOffId As System.Guid) As vueAccountEmployeeTimeOffRow
            Return CType(Me.Rows.Find(New Object() {AccountEmployeeTimeOffId}),vueAccountEmployeeTimeOffRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vueAccountEmployeeTimeOffDataTable = CType(MyBase.Clone,vueAccountEmployeeTimeOffDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vueAccountEmployeeTimeOffDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAccountTimeOffType = MyBase.Columns("AccountTimeOffType")
            Me.columnAccountEmployeeTimeOffId = MyBase.Columns("AccountEmployeeTimeOffId")
            Me.columnAccountEmployeeId = MyBase.Columns("AccountEmployeeId")
            Me.columnAccountId = MyBase.Columns("AccountId")
            Me.columnAccountTimeOffTypeId = MyBase.Columns("AccountTimeOffTypeId")
            Me.columnEarned = MyBase.Columns("Earned")
            Me.columnConsume = MyBase.Columns("Consume")
            Me.columnAvailable = MyBase.Columns("Available")
            Me.columnLastEarnedDate = MyBase.Columns("LastEarnedDate")
            Me.columnIsTimeOffRequestRequired = MyBase.Columns("IsTimeOffRequestRequired")
            Me.columnCarryForward = MyBase.Columns("CarryForward")
            Me.columnAccountTimeOffPolicy = MyBase.Columns("AccountTimeOffPolicy")
            Me.columnMasterTimeOffPolicyId = MyBase.Columns("MasterTimeOffPolicyId")
            Me.columnAccountTimeOffPolicyId = MyBase.Columns("AccountTimeOffPolicyId")
            Me.columnLastResetDate = MyBase.Columns("LastResetDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAccountTimeOffType = New Global.System.Data.DataColumn("AccountTimeOffType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountTimeOffType)
            Me.columnAccountEmployeeTimeOffId = New Global.System.Data.DataColumn("AccountEmployeeTimeOffId", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountEmployeeTimeOffId)
            Me.columnAccountEmployeeId = New Global.System.Data.DataColumn("AccountEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountEmployeeId)
            Me.columnAccountId = New Global.System.Data.DataColumn("AccountId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountId)
            Me.columnAccountTimeOffTypeId = New Global.System.Data.DataColumn("AccountTimeOffTypeId", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountTimeOffTypeId)
            Me.columnEarned = New Global.System.Data.DataColumn("Earned", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEarned)
            Me.columnConsume = New Global.System.Data.DataColumn("Consume", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsume)
            Me.columnAvailable = New Global.System.Data.DataColumn("Available", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvailable)
            Me.columnLastEarnedDate = New Global.System.Data.DataColumn("LastEarnedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastEarnedDate)
            Me.columnIsTimeOffRequestRequired = New Global.System.Data.DataColumn("IsTimeOffRequestRequired", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsTimeOffRequestRequired)
            Me.columnCarryForward = New Global.System.Data.DataColumn("CarryForward", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarryForward)
            Me.columnAccountTimeOffPolicy = New Global.System.Data.DataColumn("AccountTimeOffPolicy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountTimeOffPolicy)
            Me.columnMasterTimeOffPolicyId = New Global.System.Data.DataColumn("MasterTimeOffPolicyId", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterTimeOffPolicyId)
            Me.columnAccountTimeOffPolicyId = New Global.System.Data.DataColumn("AccountTimeOffPolicyId", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountTimeOffPolicyId)
            Me.columnLastResetDate = New Global.System.Data.DataColumn("LastResetDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastResetDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAccountEmployeeTimeOffId}, true))
            Me.columnAccountTimeOffType.MaxLength = 100
            Me.columnAccountEmployeeTimeOffId.AllowDBNull = false
            Me.columnAccountEmployeeTimeOffId.Unique = true
            Me.columnAccountEmployeeId.AllowDBNull = false
            Me.columnAccountId.AllowDBNull = false
            Me.columnAccountTimeOffTypeId.AllowDBNull = false
            Me.columnAccountTimeOffPolicy.AllowDBNull = false
            Me.columnAccountTimeOffPolicy.MaxLength = 100
            Me.columnAccountTimeOffPolicyId.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvueAccountEmployeeTimeOffRow() As vueAccountEmployeeTimeOffRow
            Return CType(Me.NewRow,vueAccountEmployeeTimeOffRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vueAccountEmployeeTimeOffRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vueAccountEmployeeTimeOffRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vueAccountEmployeeTimeOffRowChangedEvent) Is Nothing) Then
                RaiseEvent vueAccountEmployeeTimeOffRowChanged(Me, New vueAccountEmployeeTimeOffRowChangeEvent(CType(e.Row,vueAccountEmployeeTimeOffRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vueAccountEmployeeTimeOffRowChangingEvent) Is Nothing) Then
                RaiseEvent vueAccountEmployeeTimeOffRowChanging(Me, New vueAccountEmployeeTimeOffRowChangeEvent(CType(e.Row,vueAccountEmployeeTimeOffRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vueAccountEmployeeTimeOffRowDeletedEvent) Is Nothing) Then
                RaiseEvent vueAccountEmployeeTimeOffRowDeleted(Me, New vueAccountEmployeeTimeOffRowChangeEvent(CType(e.Row,vueAccountEmployeeTimeOffRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vueAccountEmployeeTimeOffRowDeletingEvent) Is Nothing) Then
                RaiseEvent vueAccountEmployeeTimeOffRowDeleting(Me, New vueAccountEmployeeTimeOffRowChangeEvent(CType(e.Row,vueAccountEmployeeTimeOffRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevueAccountEmployeeTimeOffRow(ByVal row As vueAccountEmployeeTimeOffRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AccountEmployeeTimeOff = New AccountEmployeeTimeOff()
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
            attribute2.FixedValue = "vueAccountEmployeeTimeOffDataTable"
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
    Partial Public Class vueAccountEmployeeTimeOffLastScheduleDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueAccountEmployeeTimeOffLastScheduleRow)
        
        Private columnAccountEmployeeId As Global.System.Data.DataColumn
        
        Private columnEMailAddress As Global.System.Data.DataColumn
        
        Private columnAccountId As Global.System.Data.DataColumn
        
        Private columnAccountTimeOffPolicyId As Global.System.Data.DataColumn
        
        Private columnTimeOffApprovalTypeId As Global.System.Data.DataColumn
        
        Private columnLastTimeOffCalculationScheduledTime As Global.System.Data.DataColumn
        
        Private columnTotalYears As Global.System.Data.DataColumn
        
        Private columnTotalDays As Global.System.Data.DataColumn
        
        Private columnTotalMonth As Global.System.Data.DataColumn
        
        Private columnTotalWeeks As Global.System.Data.DataColumn
        
        Private columnAccountTimeOffPolicy As Global.System.Data.DataColumn
        
        Private columnMasterTimeOffPolicyId As Global.System.Data.DataColumn
        
        Private columnAccountTimeOffPolicyDetailId As Global.System.Data.DataColumn
        
        Private columnAccountTimeOffTypeId As Global.System.Data.DataColumn
        
        Private columnSystemEarnPeriodId As Global.System.Data.DataColumn
        
        Private columnSystemResetToZeroTypeId As Global.System.Data.DataColumn
        
        Private columnResetToHours As Global.System.Data.DataColumn
        
        Private columnEarnHours As Global.System.Data.DataColumn
        
        Private columnMaximumAvailable As Global.System.Data.DataColumn
        
        Private columnMasterTimeOffPolicyDetailId As Global.System.Data.DataColumn
        
        Private columnSystemEarnPeriod As Global.System.Data.DataColumn
        
        Private columnAccountTimeOffType As Global.System.Data.DataColumn
        
        Private columnIsTimeOffRequestRequired As Global.System.Data.DataColumn
        
        Private columnInitialSetToHours As Global.System.Data.DataColumn
        
        Private columnInitialPolicy As Global.System.Data.DataColumn
        
        Private columnSystemResetToZeroType As Global.System.Data.DataColumn
        
        Private columnEffectiveDate As Global.System.Data.DataColumn
        
        Private columnHiredDate As Global.System.Data.DataColumn
        
        Private columnLastEarnedDate As Global.System.Data.DataColumn
        
        Private columnResetTotalDays As Global.System.Data.DataColumn
        
        Private columnResetTotalMonth As Global.System.Data.DataColumn
        
        Private columnLastResetDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vueAccountEmployeeTimeOffLastSchedule"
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
        Public ReadOnly Property AccountEmployeeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountEmployeeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMailAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMailAddress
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
        Public ReadOnly Property AccountTimeOffPolicyIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountTimeOffPolicyId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimeOffApprovalTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeOffApprovalTypeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastTimeOffCalculationScheduledTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastTimeOffCalculationScheduledTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalYearsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalYears
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalWeeksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalWeeks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountTimeOffPolicyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountTimeOffPolicy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MasterTimeOffPolicyIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterTimeOffPolicyId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountTimeOffPolicyDetailIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountTimeOffPolicyDetailId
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
        Public ReadOnly Property SystemEarnPeriodIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemEarnPeriodId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemResetToZeroTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemResetToZeroTypeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResetToHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResetToHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EarnHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEarnHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaximumAvailableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaximumAvailable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MasterTimeOffPolicyDetailIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterTimeOffPolicyDetailId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemEarnPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemEarnPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountTimeOffTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountTimeOffType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsTimeOffRequestRequiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsTimeOffRequestRequired
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InitialSetToHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInitialSetToHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InitialPolicyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInitialPolicy
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountEmployeeTimeOffLastScheduleRowChanging As vueAccountEmployeeTimeOffLastScheduleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountEmployeeTimeOffLastScheduleRowChanged As vueAccountEmployeeTimeOffLastScheduleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountEmployeeTimeOffLastScheduleRowDeleting As vueAccountEmployeeTimeOffLastScheduleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountEmployeeTimeOffLastScheduleRowDeleted As vueAccountEmployeeTimeOffLastScheduleRowChangeEventHandler
        
    End Class
    
End Class
