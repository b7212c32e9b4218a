Partial Public Class AccountWorkingDayType
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AccountWorkingDayTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of AccountWorkingDayTypeRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountWorkingDayTypeRowChanged As AccountWorkingDayTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountWorkingDayTypeRowDeleting As AccountWorkingDayTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountWorkingDayTypeRowDeleted As AccountWorkingDayTypeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAccountWorkingDayTypeRow(ByVal row As AccountWorkingDayTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAccountWorkingDayTypeRow( _
                    ByVal AccountWorkingDayTypeId As System.Guid,  _
                    ByVal AccountId As Integer,  _
                    ByVal AccountWorkingDayType As String,  _
                    ByVal WeekStartDay As Byte,  _
                    ByVal CreatedByEmployeeId As Integer,  _
                    ByVal CreatedOn As Date,  _
                    ByVal ModifiedByEmployeeId As Integer,  _
                    ByVal ModifiedOn As Date,  _
                    ByVal IsDisabled As Boolean,  _
                    ByVal MasterWorkingDayTypeId As System.Guid,  _
                    ByVal MinimumHoursPerDay As Double,  _
                    ByVal MaximumHoursPerDay As Double,  _
                    ByVal MinimumHoursPerWeek As Double,  _
                    ByVal MaximumHoursPerWeek As Double,  _
                    ByVal HoursPerDay As Double,  _
                    ByVal AccountTimesheetPeriodTypeId As System.Guid,  _
                    ByVal TimesheetOverdueAfterDays As Short,  _
                    ByVal MinimumPercentagePerDay As Integer,  _
                    ByVal MaximumPercentagePerDay As Integer,  _
                    ByVal MinimumPercentagePerWeek As Integer,  _
                    ByVal MaximumPercentagePerWeek As Integer,  _
                    ByVal LockAllPreviousTimesheets As Boolean,  _
                    ByVal LockAllFutureTimesheets As Boolean,  _
                    ByVal LockPreviousTimesheetPeriods As Integer,  _
                    ByVal LockFutureTimsheetPeriods As Integer,  _
                    ByVal LockPreviousNextMonthTimesheetOn As Integer,  _
                    ByVal EnableBalanceValidationForTimeOff As Boolean,  _
                    ByVal LockAllPeriodExceptPrevious As Integer,  _
                    ByVal LockAllPeriodExceptNext As Integer) As AccountWorkingDayTypeRow
            Dim rowAccountWorkingDayTypeRow As AccountWorkingDayTypeRow = CType(Me.NewRow,AccountWorkingDayTypeRow)
            Dim columnValuesArray() As Object = New Object() {AccountWorkingDayTypeId, AccountId, AccountWorkingDayType, WeekStartDay, CreatedByEmployeeId, CreatedOn, ModifiedByEmployeeId, ModifiedOn, IsDisabled, MasterWorkingDayTypeId, MinimumHoursPerDay, MaximumHoursPerDay, MinimumHoursPerWeek, MaximumHoursPerWeek, HoursPerDay, AccountTimesheetPeriodTypeId, TimesheetOverdueAfterDays, MinimumPercentagePerDay, MaximumPercentagePerDay, MinimumPercentagePerWeek, MaximumPercentagePerWeek, LockAllPreviousTimesheets, LockAllFutureTimesheets, LockPreviousTimesheetPeriods, LockFutureTimsheetPeriods, LockPreviousNextMonthTimesheetOn, EnableBalanceValidationForTimeOff, LockAllPeriodExceptPrevious, LockAllPeriodExceptNext}
            rowAccountWorkingDayTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAccountWorkingDayTypeRow)
            Return rowAccountWorkingDayTypeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAccountWorkingDayTypeId(ByVal AccountWorkingDayTypeId As System.Guid) As AccountWorkingDayTypeRow
            Return CType(Me.Rows.Find(New Object() {AccountWorkingDayTypeId}),AccountWorkingDayTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AccountWorkingDayTypeDataTable = CType(MyBase.Clone,AccountWorkingDayTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AccountWorkingDayTypeDataTable()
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
            Me.columnMasterWorkingDayTypeId = MyBase.Columns("MasterWorkingDayTypeId")
            Me.columnMinimumHoursPerDay = MyBase.Columns("MinimumHoursPerDay")
            Me.columnMaximumHoursPerDay = MyBase.Columns("MaximumHoursPerDay")
            Me.columnMinimumHoursPerWeek = MyBase.Columns("MinimumHoursPerWeek")
            Me.columnMaximumHoursPerWeek = MyBase.Columns("MaximumHoursPerWeek")
            Me.columnHoursPerDay = MyBase.Columns("HoursPerDay")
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAccountWorkingDayTypeId = New Global.System.Data.DataColumn("AccountWorkingDayTypeId", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountWorkingDayTypeId)
            Me.columnAccountId = New Global.System.Data.DataColumn("AccountId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountId)
            Me.columnAccountWorkingDayType = New Global.System.Data.DataColumn("AccountWorkingDayType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountWorkingDayType)
            Me.columnWeekStartDay = New Global.System.Data.DataColumn("WeekStartDay", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeekStartDay)
            Me.columnCreatedByEmployeeId = New Global.System.Data.DataColumn("CreatedByEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedByEmployeeId)
            Me.columnCreatedOn = New Global.System.Data.DataColumn("CreatedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedOn)
            Me.columnModifiedByEmployeeId = New Global.System.Data.DataColumn("ModifiedByEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedByEmployeeId)
            Me.columnModifiedOn = New Global.System.Data.DataColumn("ModifiedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedOn)
            Me.columnIsDisabled = New Global.System.Data.DataColumn("IsDisabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDisabled)
            Me.columnMasterWorkingDayTypeId = New Global.System.Data.DataColumn("MasterWorkingDayTypeId", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterWorkingDayTypeId)
            Me.columnMinimumHoursPerDay = New Global.System.Data.DataColumn("MinimumHoursPerDay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumHoursPerDay)
            Me.columnMaximumHoursPerDay = New Global.System.Data.DataColumn("MaximumHoursPerDay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaximumHoursPerDay)
            Me.columnMinimumHoursPerWeek = New Global.System.Data.DataColumn("MinimumHoursPerWeek", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumHoursPerWeek)
            Me.columnMaximumHoursPerWeek = New Global.System.Data.DataColumn("MaximumHoursPerWeek", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaximumHoursPerWeek)
            Me.columnHoursPerDay = New Global.System.Data.DataColumn("HoursPerDay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoursPerDay)
            Me.columnAccountTimesheetPeriodTypeId = New Global.System.Data.DataColumn("AccountTimesheetPeriodTypeId", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountTimesheetPeriodTypeId)
            Me.columnTimesheetOverdueAfterDays = New Global.System.Data.DataColumn("TimesheetOverdueAfterDays", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimesheetOverdueAfterDays)
            Me.columnMinimumPercentagePerDay = New Global.System.Data.DataColumn("MinimumPercentagePerDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumPercentagePerDay)
            Me.columnMaximumPercentagePerDay = New Global.System.Data.DataColumn("MaximumPercentagePerDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaximumPercentagePerDay)
            Me.columnMinimumPercentagePerWeek = New Global.System.Data.DataColumn("MinimumPercentagePerWeek", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumPercentagePerWeek)
            Me.columnMaximumPercentagePerWeek = New Global.System.Data.DataColumn("MaximumPercentagePerWeek", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaximumPercentagePerWeek)
            Me.columnLockAllPreviousTimesheets = New Global.System.Data.DataColumn("LockAllPreviousTimesheets", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockAllPreviousTimesheets)
            Me.columnLockAllFutureTimesheets = New Global.System.Data.DataColumn("LockAllFutureTimesheets", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockAllFutureTimesheets)
            Me.columnLockPreviousTimesheetPeriods = New Global.System.Data.DataColumn("LockPreviousTimesheetPeriods", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockPreviousTimesheetPeriods)
            Me.columnLockFutureTimsheetPeriods = New Global.System.Data.DataColumn("LockFutureTimsheetPeriods", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockFutureTimsheetPeriods)
            Me.columnLockPreviousNextMonthTimesheetOn = New Global.System.Data.DataColumn("LockPreviousNextMonthTimesheetOn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockPreviousNextMonthTimesheetOn)
            Me.columnEnableBalanceValidationForTimeOff = New Global.System.Data.DataColumn("EnableBalanceValidationForTimeOff", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableBalanceValidationForTimeOff)
            Me.columnLockAllPeriodExceptPrevious = New Global.System.Data.DataColumn("LockAllPeriodExceptPrevious", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockAllPeriodExceptPrevious)
            Me.columnLockAllPeriodExceptNext = New Global.System.Data.DataColumn("LockAllPeriodExceptNext", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockAllPeriodExceptNext)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAccountWorkingDayTypeId}, true))
            Me.columnAccountWorkingDayTypeId.AllowDBNull = false
            Me.columnAccountWorkingDayTypeId.Unique = true
            Me.columnAccountId.AllowDBNull = false
            Me.columnAccountWorkingDayType.AllowDBNull = false
            Me.columnAccountWorkingDayType.MaxLength = 500
            Me.columnWeekStartDay.AllowDBNull = false
            Me.columnCreatedByEmployeeId.AllowDBNull = false
            Me.columnCreatedOn.AllowDBNull = false
            Me.columnModifiedByEmployeeId.AllowDBNull = false
            Me.columnModifiedOn.AllowDBNull = false
            Me.columnMinimumHoursPerDay.AllowDBNull = false
            Me.columnMaximumHoursPerDay.AllowDBNull = false
            Me.columnMinimumHoursPerWeek.AllowDBNull = false
            Me.columnMaximumHoursPerWeek.AllowDBNull = false
            Me.columnHoursPerDay.AllowDBNull = false
            Me.ExtendedProperties.Add("Generator_TablePropName", "_AccountWorkingDayType")
            Me.ExtendedProperties.Add("Generator_UserTableName", "AccountWorkingDayType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAccountWorkingDayTypeRow() As AccountWorkingDayTypeRow
            Return CType(Me.NewRow,AccountWorkingDayTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AccountWorkingDayTypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AccountWorkingDayTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AccountWorkingDayTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent AccountWorkingDayTypeRowChanged(Me, New AccountWorkingDayTypeRowChangeEvent(CType(e.Row,AccountWorkingDayTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AccountWorkingDayTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent AccountWorkingDayTypeRowChanging(Me, New AccountWorkingDayTypeRowChangeEvent(CType(e.Row,AccountWorkingDayTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AccountWorkingDayTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent AccountWorkingDayTypeRowDeleted(Me, New AccountWorkingDayTypeRowChangeEvent(CType(e.Row,AccountWorkingDayTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AccountWorkingDayTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent AccountWorkingDayTypeRowDeleting(Me, New AccountWorkingDayTypeRowChangeEvent(CType(e.Row,AccountWorkingDayTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAccountWorkingDayTypeRow(ByVal row As AccountWorkingDayTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AccountWorkingDayType = New AccountWorkingDayType()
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
            attribute2.FixedValue = "AccountWorkingDayTypeDataTable"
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
    Partial Public Class vueAccountWorkingDayTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueAccountWorkingDayTypeRow)
        
        Private columnAccountWorkingDayTypeId As Global.System.Data.DataColumn
        
        Private columnAccountId As Global.System.Data.DataColumn
        
        Private columnAccountWorkingDayType As Global.System.Data.DataColumn
        
        Private columnWeekStartDay As Global.System.Data.DataColumn
        
        Private columnCreatedByEmployeeId As Global.System.Data.DataColumn
        
        Private columnCreatedOn As Global.System.Data.DataColumn
        
        Private columnModifiedByEmployeeId As Global.System.Data.DataColumn
        
        Private columnModifiedOn As Global.System.Data.DataColumn
        
        Private columnIsDisabled As Global.System.Data.DataColumn
        
        Private columnWorkingDay As Global.System.Data.DataColumn
        
        Private columnMasterWorkingDayTypeId As Global.System.Data.DataColumn
        
        Private columnSQLServerWeekDayNo As Global.System.Data.DataColumn
        
        Private columnMinimumHoursPerDay As Global.System.Data.DataColumn
        
        Private columnMaximumHoursPerDay As Global.System.Data.DataColumn
        
        Private columnMinimumHoursPerWeek As Global.System.Data.DataColumn
        
        Private columnMaximumHoursPerWeek As Global.System.Data.DataColumn
        
        Private columnHoursPerDay As Global.System.Data.DataColumn
        
        Private columnSystemTimesheetPeriodTypeId As Global.System.Data.DataColumn
        
        Private columnSystemInitialDaysOfThePeriodId As Global.System.Data.DataColumn
        
        Private columnInitialDayOfTheMonth As Global.System.Data.DataColumn
        
        Private columnSystemTimesheetPeriodType As Global.System.Data.DataColumn
        
        Private columnSystemInitialDaysOfThePeriod As Global.System.Data.DataColumn
        
        Private columnSystemInitialDayOfFirstPeriod As Global.System.Data.DataColumn
        
        Private columnSystemInitialDayOfLastPeriod As Global.System.Data.DataColumn
        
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
            Me.TableName = "vueAccountWorkingDayType"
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
        
    End Class
    
End Class
