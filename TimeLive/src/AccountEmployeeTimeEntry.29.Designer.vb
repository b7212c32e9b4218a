Option Strict Off
Option Explicit On

Partial Public Class AccountEmployeeTimeEntry
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable()>  _
    Partial Public Class vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow)
        
        Private columnApproverEmployeeId As Global.System.Data.DataColumn
        
        Private columnAccountEmployeeTimeEntryPeriodId As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGrouped"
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
        Public ReadOnly Property ApproverEmployeeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApproverEmployeeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountEmployeeTimeEntryPeriodIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountEmployeeTimeEntryPeriodId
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow
            Get
                Return CType(Me.Rows(index),vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRowChanging As vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRowChanged As vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRowDeleting As vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRowDeleted As vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow(ByVal row As vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow( _
                    ByVal ApproverEmployeeId As Integer,  _
                    ByVal AccountEmployeeTimeEntryPeriodId As System.Guid) As vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow
            Dim rowvueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow As vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow = CType(Me.NewRow,vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow)
            Dim columnValuesArray() As Object = New Object() {ApproverEmployeeId, AccountEmployeeTimeEntryPeriodId}
            rowvueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow)
            Return rowvueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedDataTable = CType(MyBase.Clone,vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnApproverEmployeeId = MyBase.Columns("ApproverEmployeeId")
            Me.columnAccountEmployeeTimeEntryPeriodId = MyBase.Columns("AccountEmployeeTimeEntryPeriodId")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnApproverEmployeeId = New Global.System.Data.DataColumn("ApproverEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApproverEmployeeId)
            Me.columnAccountEmployeeTimeEntryPeriodId = New Global.System.Data.DataColumn("AccountEmployeeTimeEntryPeriodId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountEmployeeTimeEntryPeriodId)
            Me.columnAccountEmployeeTimeEntryPeriodId.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow() As vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow
            Return CType(Me.NewRow,vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRowChanged(Me, New vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRowChangeEvent(CType(e.Row,vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRowChanging(Me, New vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRowChangeEvent(CType(e.Row,vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRowDeleted(Me, New vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRowChangeEvent(CType(e.Row,vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRowDeleting(Me, New vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRowChangeEvent(CType(e.Row,vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow(ByVal row As vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As vueAccountEmployeeTimeEntryApprovalPendingForTimeSheetSummaryGroupedRow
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
    
    <Global.System.Serializable()>  _
    Partial Public Class vueTimesheetSummaryPendingApprovalForEmailWithPreferenceDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow)
        
        Private columnAccountEmployeeTimeEntryPeriodId As Global.System.Data.DataColumn
        
        Private columnTimeEntryAccountEmployeeId As Global.System.Data.DataColumn
        
        Private columnTimeEntryStartDate As Global.System.Data.DataColumn
        
        Private columnTimeEntryEndDate As Global.System.Data.DataColumn
        
        Private columnTimeEntryViewType As Global.System.Data.DataColumn
        
        Private columnEmployeeName As Global.System.Data.DataColumn
        
        Private columnTotalMinutes As Global.System.Data.DataColumn
        
        Private columnTimeEntryDate As Global.System.Data.DataColumn
        
        Private columnBillableTotalMinutes As Global.System.Data.DataColumn
        
        Private columnNonBillableTotalMinutes As Global.System.Data.DataColumn
        
        Private columnEMailAddress As Global.System.Data.DataColumn
        
        Private columnAccountProjectId As Global.System.Data.DataColumn
        
        Private columnApproverEmployeeId As Global.System.Data.DataColumn
        
        Private columnApproverEmployeeName As Global.System.Data.DataColumn
        
        Private columnApproverEMailAddress As Global.System.Data.DataColumn
        
        Private columnCultureInfoName As Global.System.Data.DataColumn
        
        Private columnAccountEmployeeTimeEntryApprovalProjectId As Global.System.Data.DataColumn
        
        Private columnSubmittedDate As Global.System.Data.DataColumn
        
        Private columnAccountId As Global.System.Data.DataColumn
        
        Private columnIsEmailSend As Global.System.Data.DataColumn
        
        Private columnSubmitted As Global.System.Data.DataColumn
        
        Private columnApproved As Global.System.Data.DataColumn
        
        Private columnRejected As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vueTimesheetSummaryPendingApprovalForEmailWithPreference"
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
        Public ReadOnly Property AccountEmployeeTimeEntryPeriodIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountEmployeeTimeEntryPeriodId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimeEntryAccountEmployeeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeEntryAccountEmployeeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimeEntryStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeEntryStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimeEntryEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeEntryEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimeEntryViewTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeEntryViewType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalMinutesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalMinutes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimeEntryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeEntryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillableTotalMinutesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillableTotalMinutes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NonBillableTotalMinutesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNonBillableTotalMinutes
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
        Public ReadOnly Property AccountProjectIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountProjectId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApproverEmployeeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApproverEmployeeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApproverEmployeeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApproverEmployeeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApproverEMailAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApproverEMailAddress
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
        Public ReadOnly Property AccountEmployeeTimeEntryApprovalProjectIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountEmployeeTimeEntryApprovalProjectId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmittedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmittedDate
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
        Public ReadOnly Property IsEmailSendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEmailSend
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmittedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmitted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApprovedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApproved
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RejectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRejected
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow
            Get
                Return CType(Me.Rows(index),vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRowChanging As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRowChanged As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRowDeleting As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRowDeleted As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow(ByVal row As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow( _
                    ByVal AccountEmployeeTimeEntryPeriodId As System.Guid,  _
                    ByVal TimeEntryAccountEmployeeId As Integer,  _
                    ByVal TimeEntryStartDate As Date,  _
                    ByVal TimeEntryEndDate As Date,  _
                    ByVal TimeEntryViewType As String,  _
                    ByVal EmployeeName As String,  _
                    ByVal TotalMinutes As Integer,  _
                    ByVal TimeEntryDate As Date,  _
                    ByVal BillableTotalMinutes As Integer,  _
                    ByVal NonBillableTotalMinutes As Integer,  _
                    ByVal EMailAddress As String,  _
                    ByVal AccountProjectId As Integer,  _
                    ByVal ApproverEmployeeId As Integer,  _
                    ByVal ApproverEmployeeName As String,  _
                    ByVal ApproverEMailAddress As String,  _
                    ByVal CultureInfoName As String,  _
                    ByVal AccountEmployeeTimeEntryApprovalProjectId As System.Guid,  _
                    ByVal SubmittedDate As Date,  _
                    ByVal AccountId As Integer,  _
                    ByVal IsEmailSend As Boolean,  _
                    ByVal Submitted As Boolean,  _
                    ByVal Approved As Boolean,  _
                    ByVal Rejected As Boolean) As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow
            Dim rowvueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow = CType(Me.NewRow,vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow)
            Dim columnValuesArray() As Object = New Object() {AccountEmployeeTimeEntryPeriodId, TimeEntryAccountEmployeeId, TimeEntryStartDate, TimeEntryEndDate, TimeEntryViewType, EmployeeName, TotalMinutes, TimeEntryDate, BillableTotalMinutes, NonBillableTotalMinutes, EMailAddress, AccountProjectId, ApproverEmployeeId, ApproverEmployeeName, ApproverEMailAddress, CultureInfoName, AccountEmployeeTimeEntryApprovalProjectId, SubmittedDate, AccountId, IsEmailSend, Submitted, Approved, Rejected}
            rowvueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow)
            Return rowvueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceDataTable = CType(MyBase.Clone,vueTimesheetSummaryPendingApprovalForEmailWithPreferenceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vueTimesheetSummaryPendingApprovalForEmailWithPreferenceDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAccountEmployeeTimeEntryPeriodId = MyBase.Columns("AccountEmployeeTimeEntryPeriodId")
            Me.columnTimeEntryAccountEmployeeId = MyBase.Columns("TimeEntryAccountEmployeeId")
            Me.columnTimeEntryStartDate = MyBase.Columns("TimeEntryStartDate")
            Me.columnTimeEntryEndDate = MyBase.Columns("TimeEntryEndDate")
            Me.columnTimeEntryViewType = MyBase.Columns("TimeEntryViewType")
            Me.columnEmployeeName = MyBase.Columns("EmployeeName")
            Me.columnTotalMinutes = MyBase.Columns("TotalMinutes")
            Me.columnTimeEntryDate = MyBase.Columns("TimeEntryDate")
            Me.columnBillableTotalMinutes = MyBase.Columns("BillableTotalMinutes")
            Me.columnNonBillableTotalMinutes = MyBase.Columns("NonBillableTotalMinutes")
            Me.columnEMailAddress = MyBase.Columns("EMailAddress")
            Me.columnAccountProjectId = MyBase.Columns("AccountProjectId")
            Me.columnApproverEmployeeId = MyBase.Columns("ApproverEmployeeId")
            Me.columnApproverEmployeeName = MyBase.Columns("ApproverEmployeeName")
            Me.columnApproverEMailAddress = MyBase.Columns("ApproverEMailAddress")
            Me.columnCultureInfoName = MyBase.Columns("CultureInfoName")
            Me.columnAccountEmployeeTimeEntryApprovalProjectId = MyBase.Columns("AccountEmployeeTimeEntryApprovalProjectId")
            Me.columnSubmittedDate = MyBase.Columns("SubmittedDate")
            Me.columnAccountId = MyBase.Columns("AccountId")
            Me.columnIsEmailSend = MyBase.Columns("IsEmailSend")
            Me.columnSubmitted = MyBase.Columns("Submitted")
            Me.columnApproved = MyBase.Columns("Approved")
            Me.columnRejected = MyBase.Columns("Rejected")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAccountEmployeeTimeEntryPeriodId = New Global.System.Data.DataColumn("AccountEmployeeTimeEntryPeriodId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountEmployeeTimeEntryPeriodId)
            Me.columnTimeEntryAccountEmployeeId = New Global.System.Data.DataColumn("TimeEntryAccountEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeEntryAccountEmployeeId)
            Me.columnTimeEntryStartDate = New Global.System.Data.DataColumn("TimeEntryStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeEntryStartDate)
            Me.columnTimeEntryEndDate = New Global.System.Data.DataColumn("TimeEntryEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeEntryEndDate)
            Me.columnTimeEntryViewType = New Global.System.Data.DataColumn("TimeEntryViewType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeEntryViewType)
            Me.columnEmployeeName = New Global.System.Data.DataColumn("EmployeeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeName)
            Me.columnTotalMinutes = New Global.System.Data.DataColumn("TotalMinutes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalMinutes)
            Me.columnTimeEntryDate = New Global.System.Data.DataColumn("TimeEntryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeEntryDate)
            Me.columnBillableTotalMinutes = New Global.System.Data.DataColumn("BillableTotalMinutes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillableTotalMinutes)
            Me.columnNonBillableTotalMinutes = New Global.System.Data.DataColumn("NonBillableTotalMinutes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonBillableTotalMinutes)
            Me.columnEMailAddress = New Global.System.Data.DataColumn("EMailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailAddress)
            Me.columnAccountProjectId = New Global.System.Data.DataColumn("AccountProjectId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountProjectId)
            Me.columnApproverEmployeeId = New Global.System.Data.DataColumn("ApproverEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApproverEmployeeId)
            Me.columnApproverEmployeeName = New Global.System.Data.DataColumn("ApproverEmployeeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApproverEmployeeName)
            Me.columnApproverEMailAddress = New Global.System.Data.DataColumn("ApproverEMailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApproverEMailAddress)
            Me.columnCultureInfoName = New Global.System.Data.DataColumn("CultureInfoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCultureInfoName)
            Me.columnAccountEmployeeTimeEntryApprovalProjectId = New Global.System.Data.DataColumn("AccountEmployeeTimeEntryApprovalProjectId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountEmployeeTimeEntryApprovalProjectId)
            Me.columnSubmittedDate = New Global.System.Data.DataColumn("SubmittedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmittedDate)
            Me.columnAccountId = New Global.System.Data.DataColumn("AccountId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountId)
            Me.columnIsEmailSend = New Global.System.Data.DataColumn("IsEmailSend", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEmailSend)
            Me.columnSubmitted = New Global.System.Data.DataColumn("Submitted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmitted)
            Me.columnApproved = New Global.System.Data.DataColumn("Approved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApproved)
            Me.columnRejected = New Global.System.Data.DataColumn("Rejected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRejected)
            Me.columnAccountEmployeeTimeEntryPeriodId.AllowDBNull = false
            Me.columnTimeEntryAccountEmployeeId.AllowDBNull = false
            Me.columnTimeEntryStartDate.AllowDBNull = false
            Me.columnTimeEntryEndDate.AllowDBNull = false
            Me.columnTimeEntryViewType.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow() As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow
            Return CType(Me.NewRow,vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRowChanged(Me, New vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRowChangeEvent(CType(e.Row,vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRowChanging(Me, New vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRowChangeEvent(CType(e.Row,vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRowDeleted(Me, New vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRowChangeEvent(CType(e.Row,vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRowDeleting(Me, New vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRowChangeEvent(CType(e.Row,vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow(ByVal row As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceRow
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
    
    <Global.System.Serializable()>  _
    Partial Public Class vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow)
        
        Private columnAccountEmployeeTimeEntryPeriodId As Global.System.Data.DataColumn
        
        Private columnApproverEmployeeId As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGrouped"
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
        Public ReadOnly Property AccountEmployeeTimeEntryPeriodIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountEmployeeTimeEntryPeriodId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApproverEmployeeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApproverEmployeeId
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow
            Get
                Return CType(Me.Rows(index),vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRowChanging As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRowChanged As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRowDeleting As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRowDeleted As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow(ByVal row As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow( _
                    ByVal AccountEmployeeTimeEntryPeriodId As System.Guid,  _
                    ByVal ApproverEmployeeId As Integer) As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow
            Dim rowvueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow = CType(Me.NewRow,vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow)
            Dim columnValuesArray() As Object = New Object() {AccountEmployeeTimeEntryPeriodId, ApproverEmployeeId}
            rowvueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow)
            Return rowvueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedDataTable = CType(MyBase.Clone,vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAccountEmployeeTimeEntryPeriodId = MyBase.Columns("AccountEmployeeTimeEntryPeriodId")
            Me.columnApproverEmployeeId = MyBase.Columns("ApproverEmployeeId")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAccountEmployeeTimeEntryPeriodId = New Global.System.Data.DataColumn("AccountEmployeeTimeEntryPeriodId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountEmployeeTimeEntryPeriodId)
            Me.columnApproverEmployeeId = New Global.System.Data.DataColumn("ApproverEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApproverEmployeeId)
            Me.columnAccountEmployeeTimeEntryPeriodId.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow() As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow
            Return CType(Me.NewRow,vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRowChanged(Me, New vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRowChangeEvent(CType(e.Row,vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRowChanging(Me, New vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRowChangeEvent(CType(e.Row,vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRowDeleted(Me, New vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRowChangeEvent(CType(e.Row,vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRowDeleting(Me, New vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRowChangeEvent(CType(e.Row,vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow(ByVal row As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As vueTimesheetSummaryPendingApprovalForEmailWithPreferenceGroupedRow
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
    
    <Global.System.Serializable()>  _
    Partial Public Class vueTimesheetOverdueNotificationWithPreferenceDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueTimesheetOverdueNotificationWithPreferenceRow)
        
        Private columnScheduledEmailSendTime As Global.System.Data.DataColumn
        
        Private columnEmployeeName As Global.System.Data.DataColumn
        
        Private columnAccountEmployeeId As Global.System.Data.DataColumn
        
        Private columnAccountId As Global.System.Data.DataColumn
        
        Private columnEMailAddress As Global.System.Data.DataColumn
        
        Private columnLastScheduledEmailSentTime As Global.System.Data.DataColumn
        
        Private columnCultureInfoName As Global.System.Data.DataColumn
        
        Private columnTimesheetOverdueAfterDays As Global.System.Data.DataColumn
        
        Private columnSystemTimesheetPeriodType As Global.System.Data.DataColumn
        
        Private columnWeekStartDay As Global.System.Data.DataColumn
        
        Private columnSystemInitialDayOfFirstPeriod As Global.System.Data.DataColumn
        
        Private columnSystemInitialDayOfLastPeriod As Global.System.Data.DataColumn
        
        Private columnInitialDayOfTheMonth As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vueTimesheetOverdueNotificationWithPreference"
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
        Public ReadOnly Property ScheduledEmailSendTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScheduledEmailSendTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountEmployeeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountEmployeeId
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
        Public ReadOnly Property EMailAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMailAddress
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
        Public ReadOnly Property CultureInfoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCultureInfoName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimesheetOverdueAfterDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimesheetOverdueAfterDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemTimesheetPeriodTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemTimesheetPeriodType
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
        Public ReadOnly Property SystemInitialDayOfFirstPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemInitialDayOfFirstPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemInitialDayOfLastPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemInitialDayOfLastPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InitialDayOfTheMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInitialDayOfTheMonth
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vueTimesheetOverdueNotificationWithPreferenceRow
            Get
                Return CType(Me.Rows(index),vueTimesheetOverdueNotificationWithPreferenceRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetOverdueNotificationWithPreferenceRowChanging As vueTimesheetOverdueNotificationWithPreferenceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetOverdueNotificationWithPreferenceRowChanged As vueTimesheetOverdueNotificationWithPreferenceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetOverdueNotificationWithPreferenceRowDeleting As vueTimesheetOverdueNotificationWithPreferenceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetOverdueNotificationWithPreferenceRowDeleted As vueTimesheetOverdueNotificationWithPreferenceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvueTimesheetOverdueNotificationWithPreferenceRow(ByVal row As vueTimesheetOverdueNotificationWithPreferenceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvueTimesheetOverdueNotificationWithPreferenceRow( _
                    ByVal ScheduledEmailSendTime As Date,  _
                    ByVal EmployeeName As String,  _
                    ByVal AccountEmployeeId As Integer,  _
                    ByVal AccountId As Integer,  _
                    ByVal EMailAddress As String,  _
                    ByVal LastScheduledEmailSentTime As Date,  _
                    ByVal CultureInfoName As String,  _
                    ByVal TimesheetOverdueAfterDays As Short,  _
                    ByVal SystemTimesheetPeriodType As String,  _
                    ByVal WeekStartDay As Byte,  _
                    ByVal SystemInitialDayOfFirstPeriod As Short,  _
                    ByVal SystemInitialDayOfLastPeriod As Short,  _
                    ByVal InitialDayOfTheMonth As Short) As vueTimesheetOverdueNotificationWithPreferenceRow
            Dim rowvueTimesheetOverdueNotificationWithPreferenceRow As vueTimesheetOverdueNotificationWithPreferenceRow = CType(Me.NewRow,vueTimesheetOverdueNotificationWithPreferenceRow)
            Dim columnValuesArray() As Object = New Object() {ScheduledEmailSendTime, EmployeeName, AccountEmployeeId, AccountId, EMailAddress, LastScheduledEmailSentTime, CultureInfoName, TimesheetOverdueAfterDays, SystemTimesheetPeriodType, WeekStartDay, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, InitialDayOfTheMonth}
            rowvueTimesheetOverdueNotificationWithPreferenceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvueTimesheetOverdueNotificationWithPreferenceRow)
            Return rowvueTimesheetOverdueNotificationWithPreferenceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vueTimesheetOverdueNotificationWithPreferenceDataTable = CType(MyBase.Clone,vueTimesheetOverdueNotificationWithPreferenceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vueTimesheetOverdueNotificationWithPreferenceDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnScheduledEmailSendTime = MyBase.Columns("ScheduledEmailSendTime")
            Me.columnEmployeeName = MyBase.Columns("EmployeeName")
            Me.columnAccountEmployeeId = MyBase.Columns("AccountEmployeeId")
            Me.columnAccountId = MyBase.Columns("AccountId")
            Me.columnEMailAddress = MyBase.Columns("EMailAddress")
            Me.columnLastScheduledEmailSentTime = MyBase.Columns("LastScheduledEmailSentTime")
            Me.columnCultureInfoName = MyBase.Columns("CultureInfoName")
            Me.columnTimesheetOverdueAfterDays = MyBase.Columns("TimesheetOverdueAfterDays")
            Me.columnSystemTimesheetPeriodType = MyBase.Columns("SystemTimesheetPeriodType")
            Me.columnWeekStartDay = MyBase.Columns("WeekStartDay")
            Me.columnSystemInitialDayOfFirstPeriod = MyBase.Columns("SystemInitialDayOfFirstPeriod")
            Me.columnSystemInitialDayOfLastPeriod = MyBase.Columns("SystemInitialDayOfLastPeriod")
            Me.columnInitialDayOfTheMonth = MyBase.Columns("InitialDayOfTheMonth")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnScheduledEmailSendTime = New Global.System.Data.DataColumn("ScheduledEmailSendTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScheduledEmailSendTime)
            Me.columnEmployeeName = New Global.System.Data.DataColumn("EmployeeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeName)
            Me.columnAccountEmployeeId = New Global.System.Data.DataColumn("AccountEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountEmployeeId)
            Me.columnAccountId = New Global.System.Data.DataColumn("AccountId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountId)
            Me.columnEMailAddress = New Global.System.Data.DataColumn("EMailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailAddress)
            Me.columnLastScheduledEmailSentTime = New Global.System.Data.DataColumn("LastScheduledEmailSentTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastScheduledEmailSentTime)
            Me.columnCultureInfoName = New Global.System.Data.DataColumn("CultureInfoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCultureInfoName)
            Me.columnTimesheetOverdueAfterDays = New Global.System.Data.DataColumn("TimesheetOverdueAfterDays", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimesheetOverdueAfterDays)
            Me.columnSystemTimesheetPeriodType = New Global.System.Data.DataColumn("SystemTimesheetPeriodType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemTimesheetPeriodType)
            Me.columnWeekStartDay = New Global.System.Data.DataColumn("WeekStartDay", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeekStartDay)
            Me.columnSystemInitialDayOfFirstPeriod = New Global.System.Data.DataColumn("SystemInitialDayOfFirstPeriod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemInitialDayOfFirstPeriod)
            Me.columnSystemInitialDayOfLastPeriod = New Global.System.Data.DataColumn("SystemInitialDayOfLastPeriod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemInitialDayOfLastPeriod)
            Me.columnInitialDayOfTheMonth = New Global.System.Data.DataColumn("InitialDayOfTheMonth", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInitialDayOfTheMonth)
            Me.columnAccountEmployeeId.AllowDBNull = false
            Me.columnAccountId.AllowDBNull = false
            Me.columnEMailAddress.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvueTimesheetOverdueNotificationWithPreferenceRow() As vueTimesheetOverdueNotificationWithPreferenceRow
            Return CType(Me.NewRow,vueTimesheetOverdueNotificationWithPreferenceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vueTimesheetOverdueNotificationWithPreferenceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vueTimesheetOverdueNotificationWithPreferenceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vueTimesheetOverdueNotificationWithPreferenceRowChanged(Me, New vueTimesheetOverdueNotificationWithPreferenceRowChangeEvent(CType(e.Row,vueTimesheetOverdueNotificationWithPreferenceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vueTimesheetOverdueNotificationWithPreferenceRowChanging(Me, New vueTimesheetOverdueNotificationWithPreferenceRowChangeEvent(CType(e.Row,vueTimesheetOverdueNotificationWithPreferenceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vueTimesheetOverdueNotificationWithPreferenceRowDeleted(Me, New vueTimesheetOverdueNotificationWithPreferenceRowChangeEvent(CType(e.Row,vueTimesheetOverdueNotificationWithPreferenceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vueTimesheetOverdueNotificationWithPreferenceRowDeleting(Me, New vueTimesheetOverdueNotificationWithPreferenceRowChangeEvent(CType(e.Row,vueTimesheetOverdueNotificationWithPreferenceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevueTimesheetOverdueNotificationWithPreferenceRow(ByVal row As vueTimesheetOverdueNotificationWithPreferenceRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class vueTimesheetOverdueNotificationWithPreferenceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As vueTimesheetOverdueNotificationWithPreferenceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As vueTimesheetOverdueNotificationWithPreferenceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As vueTimesheetOverdueNotificationWithPreferenceRow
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
    
    <Global.System.Serializable()>  _
    Partial Public Class vueTimesheetOverdueNotificationWithPreferenceForAdministratorDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueTimesheetOverdueNotificationWithPreferenceForAdministratorRow)
        
        Private columnScheduledEmailSendTime As Global.System.Data.DataColumn
        
        Private columnEmployeeName As Global.System.Data.DataColumn
        
        Private columnAccountEmployeeId As Global.System.Data.DataColumn
        
        Private columnAccountId As Global.System.Data.DataColumn
        
        Private columnEMailAddress As Global.System.Data.DataColumn
        
        Private columnLastScheduledEmailSentTime As Global.System.Data.DataColumn
        
        Private columnCultureInfoName As Global.System.Data.DataColumn
        
        Private columnRole As Global.System.Data.DataColumn
        
        Private columnTimesheetOverdueAfterDays As Global.System.Data.DataColumn
        
        Private columnSystemTimesheetPeriodType As Global.System.Data.DataColumn
        
        Private columnWeekStartDay As Global.System.Data.DataColumn
        
        Private columnSystemInitialDayOfFirstPeriod As Global.System.Data.DataColumn
        
        Private columnSystemInitialDayOfLastPeriod As Global.System.Data.DataColumn
        
        Private columnInitialDayOfTheMonth As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vueTimesheetOverdueNotificationWithPreferenceForAdministrator"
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
        Public ReadOnly Property ScheduledEmailSendTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScheduledEmailSendTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountEmployeeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountEmployeeId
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
        Public ReadOnly Property EMailAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMailAddress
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
        Public ReadOnly Property CultureInfoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCultureInfoName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRole
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimesheetOverdueAfterDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimesheetOverdueAfterDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemTimesheetPeriodTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemTimesheetPeriodType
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
        Public ReadOnly Property SystemInitialDayOfFirstPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemInitialDayOfFirstPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemInitialDayOfLastPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemInitialDayOfLastPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InitialDayOfTheMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInitialDayOfTheMonth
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vueTimesheetOverdueNotificationWithPreferenceForAdministratorRow
            Get
                Return CType(Me.Rows(index),vueTimesheetOverdueNotificationWithPreferenceForAdministratorRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetOverdueNotificationWithPreferenceForAdministratorRowChanging As vueTimesheetOverdueNotificationWithPreferenceForAdministratorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetOverdueNotificationWithPreferenceForAdministratorRowChanged As vueTimesheetOverdueNotificationWithPreferenceForAdministratorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetOverdueNotificationWithPreferenceForAdministratorRowDeleting As vueTimesheetOverdueNotificationWithPreferenceForAdministratorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetOverdueNotificationWithPreferenceForAdministratorRowDeleted As vueTimesheetOverdueNotificationWithPreferenceForAdministratorRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvueTimesheetOverdueNotificationWithPreferenceForAdministratorRow(ByVal row As vueTimesheetOverdueNotificationWithPreferenceForAdministratorRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvueTimesheetOverdueNotificationWithPreferenceForAdministratorRow( _
                    ByVal ScheduledEmailSendTime As Date,  _
                    ByVal EmployeeName As String,  _
                    ByVal AccountEmployeeId As Integer,  _
                    ByVal AccountId As Integer,  _
                    ByVal EMailAddress As String,  _
                    ByVal LastScheduledEmailSentTime As Date,  _
                    ByVal CultureInfoName As String,  _
                    ByVal Role As String,  _
                    ByVal TimesheetOverdueAfterDays As Short,  _
                    ByVal SystemTimesheetPeriodType As String,  _
                    ByVal WeekStartDay As Byte,  _
                    ByVal SystemInitialDayOfFirstPeriod As Short,  _
                    ByVal SystemInitialDayOfLastPeriod As Short,  _
                    ByVal InitialDayOfTheMonth As Short) As vueTimesheetOverdueNotificationWithPreferenceForAdministratorRow
            Dim rowvueTimesheetOverdueNotificationWithPreferenceForAdministratorRow As vueTimesheetOverdueNotificationWithPreferenceForAdministratorRow = CType(Me.NewRow,vueTimesheetOverdueNotificationWithPreferenceForAdministratorRow)
            Dim columnValuesArray() As Object = New Object() {ScheduledEmailSendTime, EmployeeName, AccountEmployeeId, AccountId, EMailAddress, LastScheduledEmailSentTime, CultureInfoName, Role, TimesheetOverdueAfterDays, SystemTimesheetPeriodType, WeekStartDay, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, InitialDayOfTheMonth}
            rowvueTimesheetOverdueNotificationWithPreferenceForAdministratorRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvueTimesheetOverdueNotificationWithPreferenceForAdministratorRow)
            Return rowvueTimesheetOverdueNotificationWithPreferenceForAdministratorRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vueTimesheetOverdueNotificationWithPreferenceForAdministratorDataTable = CType(MyBase.Clone,vueTimesheetOverdueNotificationWithPreferenceForAdministratorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vueTimesheetOverdueNotificationWithPreferenceForAdministratorDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnScheduledEmailSendTime = MyBase.Columns("ScheduledEmailSendTime")
            Me.columnEmployeeName = MyBase.Columns("EmployeeName")
            Me.columnAccountEmployeeId = MyBase.Columns("AccountEmployeeId")
            Me.columnAccountId = MyBase.Columns("AccountId")
            Me.columnEMailAddress = MyBase.Columns("EMailAddress")
            Me.columnLastScheduledEmailSentTime = MyBase.Columns("LastScheduledEmailSentTime")
            Me.columnCultureInfoName = MyBase.Columns("CultureInfoName")
            Me.columnRole = MyBase.Columns("Role")
            Me.columnTimesheetOverdueAfterDays = MyBase.Columns("TimesheetOverdueAfterDays")
            Me.columnSystemTimesheetPeriodType = MyBase.Columns("SystemTimesheetPeriodType")
            Me.columnWeekStartDay = MyBase.Columns("WeekStartDay")
            Me.columnSystemInitialDayOfFirstPeriod = MyBase.Columns("SystemInitialDayOfFirstPeriod")
            Me.columnSystemInitialDayOfLastPeriod = MyBase.Columns("SystemInitialDayOfLastPeriod")
            Me.columnInitialDayOfTheMonth = MyBase.Columns("InitialDayOfTheMonth")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnScheduledEmailSendTime = New Global.System.Data.DataColumn("ScheduledEmailSendTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScheduledEmailSendTime)
            Me.columnEmployeeName = New Global.System.Data.DataColumn("EmployeeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeName)
            Me.columnAccountEmployeeId = New Global.System.Data.DataColumn("AccountEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountEmployeeId)
            Me.columnAccountId = New Global.System.Data.DataColumn("AccountId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountId)
            Me.columnEMailAddress = New Global.System.Data.DataColumn("EMailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailAddress)
            Me.columnLastScheduledEmailSentTime = New Global.System.Data.DataColumn("LastScheduledEmailSentTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastScheduledEmailSentTime)
            Me.columnCultureInfoName = New Global.System.Data.DataColumn("CultureInfoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCultureInfoName)
            Me.columnRole = New Global.System.Data.DataColumn("Role", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRole)
            Me.columnTimesheetOverdueAfterDays = New Global.System.Data.DataColumn("TimesheetOverdueAfterDays", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimesheetOverdueAfterDays)
            Me.columnSystemTimesheetPeriodType = New Global.System.Data.DataColumn("SystemTimesheetPeriodType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemTimesheetPeriodType)
            Me.columnWeekStartDay = New Global.System.Data.DataColumn("WeekStartDay", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeekStartDay)
            Me.columnSystemInitialDayOfFirstPeriod = New Global.System.Data.DataColumn("SystemInitialDayOfFirstPeriod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemInitialDayOfFirstPeriod)
            Me.columnSystemInitialDayOfLastPeriod = New Global.System.Data.DataColumn("SystemInitialDayOfLastPeriod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemInitialDayOfLastPeriod)
            Me.columnInitialDayOfTheMonth = New Global.System.Data.DataColumn("InitialDayOfTheMonth", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInitialDayOfTheMonth)
            Me.columnAccountEmployeeId.AllowDBNull = false
            Me.columnAccountId.AllowDBNull = false
            Me.columnEMailAddress.AllowDBNull = false
            Me.columnRole.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvueTimesheetOverdueNotificationWithPreferenceForAdministratorRow() As vueTimesheetOverdueNotificationWithPreferenceForAdministratorRow
            Return CType(Me.NewRow,vueTimesheetOverdueNotificationWithPreferenceForAdministratorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vueTimesheetOverdueNotificationWithPreferenceForAdministratorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vueTimesheetOverdueNotificationWithPreferenceForAdministratorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vueTimesheetOverdueNotificationWithPreferenceForAdministratorRowChanged(Me, New vueTimesheetOverdueNotificationWithPreferenceForAdministratorRowChangeEvent(CType(e.Row,vueTimesheetOverdueNotificationWithPreferenceForAdministratorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vueTimesheetOverdueNotificationWithPreferenceForAdministratorRowChanging(Me, New vueTimesheetOverdueNotificationWithPreferenceForAdministratorRowChangeEvent(CType(e.Row,vueTimesheetOverdueNotificationWithPreferenceForAdministratorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vueTimesheetOverdueNotificationWithPreferenceForAdministratorRowDeleted(Me, New vueTimesheetOverdueNotificationWithPreferenceForAdministratorRowChangeEvent(CType(e.Row,vueTimesheetOverdueNotificationWithPreferenceForAdministratorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vueTimesheetOverdueNotificationWithPreferenceForAdministratorRowDeleting(Me, New vueTimesheetOverdueNotificationWithPreferenceForAdministratorRowChangeEvent(CType(e.Row,vueTimesheetOverdueNotificationWithPreferenceForAdministratorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevueTimesheetOverdueNotificationWithPreferenceForAdministratorRow(ByVal row As vueTimesheetOverdueNotificationWithPreferenceForAdministratorRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class vueTimesheetOverdueNotificationWithPreferenceForAdministratorRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As vueTimesheetOverdueNotificationWithPreferenceForAdministratorRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As vueTimesheetOverdueNotificationWithPreferenceForAdministratorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As vueTimesheetOverdueNotificationWithPreferenceForAdministratorRow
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
    
    <Global.System.Serializable()>  _
    Partial Public Class vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow)
        
        Private columnScheduledEmailSendTime As Global.System.Data.DataColumn
        
        Private columnEmployeeName As Global.System.Data.DataColumn
        
        Private columnAccountId As Global.System.Data.DataColumn
        
        Private columnCultureInfoName As Global.System.Data.DataColumn
        
        Private columnTimesheetOverdueAfterDays As Global.System.Data.DataColumn
        
        Private columnAccountEmployeeId As Global.System.Data.DataColumn
        
        Private columnEMailAddress As Global.System.Data.DataColumn
        
        Private columnLastScheduledEmailSentTime As Global.System.Data.DataColumn
        
        Private columnSystemTimesheetPeriodType As Global.System.Data.DataColumn
        
        Private columnWeekStartDay As Global.System.Data.DataColumn
        
        Private columnSystemInitialDayOfFirstPeriod As Global.System.Data.DataColumn
        
        Private columnSystemInitialDayOfLastPeriod As Global.System.Data.DataColumn
        
        Private columnInitialDayOfTheMonth As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vueTimesheetOverdueNotificationWithPreferenceForEmployeeManager"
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
        Public ReadOnly Property ScheduledEmailSendTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScheduledEmailSendTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeName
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
        Public ReadOnly Property CultureInfoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCultureInfoName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimesheetOverdueAfterDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimesheetOverdueAfterDays
            End Get
        End Property
        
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
        Public ReadOnly Property LastScheduledEmailSentTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastScheduledEmailSentTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemTimesheetPeriodTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemTimesheetPeriodType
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
        Public ReadOnly Property SystemInitialDayOfFirstPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemInitialDayOfFirstPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemInitialDayOfLastPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemInitialDayOfLastPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InitialDayOfTheMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInitialDayOfTheMonth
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow
            Get
                Return CType(Me.Rows(index),vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRowChanging As vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRowChanged As vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRowDeleting As vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRowDeleted As vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow(ByVal row As vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow( _
                    ByVal ScheduledEmailSendTime As Date,  _
                    ByVal EmployeeName As String,  _
                    ByVal AccountId As Integer,  _
                    ByVal CultureInfoName As String,  _
                    ByVal TimesheetOverdueAfterDays As Short,  _
                    ByVal AccountEmployeeId As Integer,  _
                    ByVal EMailAddress As String,  _
                    ByVal LastScheduledEmailSentTime As Date,  _
                    ByVal SystemTimesheetPeriodType As String,  _
                    ByVal WeekStartDay As Byte,  _
                    ByVal SystemInitialDayOfFirstPeriod As Short,  _
                    ByVal SystemInitialDayOfLastPeriod As Short,  _
                    ByVal InitialDayOfTheMonth As Short) As vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow
            Dim rowvueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow As vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow = CType(Me.NewRow,vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow)
            Dim columnValuesArray() As Object = New Object() {ScheduledEmailSendTime, EmployeeName, AccountId, CultureInfoName, TimesheetOverdueAfterDays, AccountEmployeeId, EMailAddress, LastScheduledEmailSentTime, SystemTimesheetPeriodType, WeekStartDay, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, InitialDayOfTheMonth}
            rowvueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow)
            Return rowvueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerDataTable = CType(MyBase.Clone,vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnScheduledEmailSendTime = MyBase.Columns("ScheduledEmailSendTime")
            Me.columnEmployeeName = MyBase.Columns("EmployeeName")
            Me.columnAccountId = MyBase.Columns("AccountId")
            Me.columnCultureInfoName = MyBase.Columns("CultureInfoName")
            Me.columnTimesheetOverdueAfterDays = MyBase.Columns("TimesheetOverdueAfterDays")
            Me.columnAccountEmployeeId = MyBase.Columns("AccountEmployeeId")
            Me.columnEMailAddress = MyBase.Columns("EMailAddress")
            Me.columnLastScheduledEmailSentTime = MyBase.Columns("LastScheduledEmailSentTime")
            Me.columnSystemTimesheetPeriodType = MyBase.Columns("SystemTimesheetPeriodType")
            Me.columnWeekStartDay = MyBase.Columns("WeekStartDay")
            Me.columnSystemInitialDayOfFirstPeriod = MyBase.Columns("SystemInitialDayOfFirstPeriod")
            Me.columnSystemInitialDayOfLastPeriod = MyBase.Columns("SystemInitialDayOfLastPeriod")
            Me.columnInitialDayOfTheMonth = MyBase.Columns("InitialDayOfTheMonth")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnScheduledEmailSendTime = New Global.System.Data.DataColumn("ScheduledEmailSendTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScheduledEmailSendTime)
            Me.columnEmployeeName = New Global.System.Data.DataColumn("EmployeeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeName)
            Me.columnAccountId = New Global.System.Data.DataColumn("AccountId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountId)
            Me.columnCultureInfoName = New Global.System.Data.DataColumn("CultureInfoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCultureInfoName)
            Me.columnTimesheetOverdueAfterDays = New Global.System.Data.DataColumn("TimesheetOverdueAfterDays", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimesheetOverdueAfterDays)
            Me.columnAccountEmployeeId = New Global.System.Data.DataColumn("AccountEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountEmployeeId)
            Me.columnEMailAddress = New Global.System.Data.DataColumn("EMailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailAddress)
            Me.columnLastScheduledEmailSentTime = New Global.System.Data.DataColumn("LastScheduledEmailSentTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastScheduledEmailSentTime)
            Me.columnSystemTimesheetPeriodType = New Global.System.Data.DataColumn("SystemTimesheetPeriodType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemTimesheetPeriodType)
            Me.columnWeekStartDay = New Global.System.Data.DataColumn("WeekStartDay", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeekStartDay)
            Me.columnSystemInitialDayOfFirstPeriod = New Global.System.Data.DataColumn("SystemInitialDayOfFirstPeriod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemInitialDayOfFirstPeriod)
            Me.columnSystemInitialDayOfLastPeriod = New Global.System.Data.DataColumn("SystemInitialDayOfLastPeriod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemInitialDayOfLastPeriod)
            Me.columnInitialDayOfTheMonth = New Global.System.Data.DataColumn("InitialDayOfTheMonth", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInitialDayOfTheMonth)
            Me.columnAccountId.AllowDBNull = false
            Me.columnAccountEmployeeId.AllowDBNull = false
            Me.columnEMailAddress.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow() As vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow
            Return CType(Me.NewRow,vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRowChanged(Me, New vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRowChangeEvent(CType(e.Row,vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRowChanging(Me, New vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRowChangeEvent(CType(e.Row,vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRowDeleted(Me, New vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRowChangeEvent(CType(e.Row,vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRowDeleting(Me, New vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRowChangeEvent(CType(e.Row,vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow(ByVal row As vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As vueTimesheetOverdueNotificationWithPreferenceForEmployeeManagerRow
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
    
    <Global.System.Serializable()>  _
    Partial Public Class vueTimesheetOverdueNotificationWithPreferenceForProjectManagerDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vueTimesheetOverdueNotificationWithPreferenceForProjectManager"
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow
            Get
                Return CType(Me.Rows(index),vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRowChanging As vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRowChanged As vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRowDeleting As vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRowDeleted As vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow(ByVal row As vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow() As vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow
            Dim rowvueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow As vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow = CType(Me.NewRow,vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow)
            Dim columnValuesArray() As Object = New Object() {}
            rowvueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow)
            Return rowvueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vueTimesheetOverdueNotificationWithPreferenceForProjectManagerDataTable = CType(MyBase.Clone,vueTimesheetOverdueNotificationWithPreferenceForProjectManagerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vueTimesheetOverdueNotificationWithPreferenceForProjectManagerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow() As vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow
            Return CType(Me.NewRow,vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRowChanged(Me, New vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRowChangeEvent(CType(e.Row,vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRowChanging(Me, New vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRowChangeEvent(CType(e.Row,vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRowDeleted(Me, New vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRowChangeEvent(CType(e.Row,vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRowDeleting(Me, New vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRowChangeEvent(CType(e.Row,vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow(ByVal row As vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    Partial Public Class vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueTimesheetOverdueNotificationWithPreferenceForProjectManager As vueTimesheetOverdueNotificationWithPreferenceForProjectManagerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueTimesheetOverdueNotificationWithPreferenceForProjectManager = CType(Me.Table,vueTimesheetOverdueNotificationWithPreferenceForProjectManagerDataTable)
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As vueTimesheetOverdueNotificationWithPreferenceForProjectManagerRow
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
    
    <Global.System.Serializable()>  _
    Partial Public Class vueTimesheetOverdueNotificationWithPreferenceForTeamLeadDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow)
        
        Private columnEmployeeName As Global.System.Data.DataColumn
        
        Private columnAccountEmployeeId As Global.System.Data.DataColumn
        
        Private columnAccountId As Global.System.Data.DataColumn
        
        Private columnEMailAddress As Global.System.Data.DataColumn
        
        Private columnLastScheduledEmailSentTime As Global.System.Data.DataColumn
        
        Private columnCultureInfoName As Global.System.Data.DataColumn
        
        Private columnTimesheetOverdueAfterDays As Global.System.Data.DataColumn
        
        Private columnSystemTimesheetPeriodType As Global.System.Data.DataColumn
        
        Private columnWeekStartDay As Global.System.Data.DataColumn
        
        Private columnSystemInitialDayOfFirstPeriod As Global.System.Data.DataColumn
        
        Private columnSystemInitialDayOfLastPeriod As Global.System.Data.DataColumn
        
        Private columnInitialDayOfTheMonth As Global.System.Data.DataColumn
        
        Private columnScheduledEmailSendTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vueTimesheetOverdueNotificationWithPreferenceForTeamLead"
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
        Public ReadOnly Property EmployeeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountEmployeeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountEmployeeId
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
        Public ReadOnly Property EMailAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMailAddress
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
        Public ReadOnly Property CultureInfoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCultureInfoName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimesheetOverdueAfterDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimesheetOverdueAfterDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemTimesheetPeriodTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemTimesheetPeriodType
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
        Public ReadOnly Property SystemInitialDayOfFirstPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemInitialDayOfFirstPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemInitialDayOfLastPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemInitialDayOfLastPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InitialDayOfTheMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInitialDayOfTheMonth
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow
            Get
                Return CType(Me.Rows(index),vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRowChanging As vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRowChanged As vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRowDeleting As vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRowDeleted As vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow(ByVal row As vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow( _
                    ByVal EmployeeName As String,  _
                    ByVal AccountEmployeeId As Integer,  _
                    ByVal AccountId As Integer,  _
                    ByVal EMailAddress As String,  _
                    ByVal LastScheduledEmailSentTime As Date,  _
                    ByVal CultureInfoName As String,  _
                    ByVal TimesheetOverdueAfterDays As Short,  _
                    ByVal SystemTimesheetPeriodType As String,  _
                    ByVal WeekStartDay As Byte,  _
                    ByVal SystemInitialDayOfFirstPeriod As Short,  _
                    ByVal SystemInitialDayOfLastPeriod As Short,  _
                    ByVal InitialDayOfTheMonth As Short,  _
                    ByVal ScheduledEmailSendTime As Date) As vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow
            Dim rowvueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow As vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow = CType(Me.NewRow,vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow)
            Dim columnValuesArray() As Object = New Object() {EmployeeName, AccountEmployeeId, AccountId, EMailAddress, LastScheduledEmailSentTime, CultureInfoName, TimesheetOverdueAfterDays, SystemTimesheetPeriodType, WeekStartDay, SystemInitialDayOfFirstPeriod, SystemInitialDayOfLastPeriod, InitialDayOfTheMonth, ScheduledEmailSendTime}
            rowvueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow)
            Return rowvueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vueTimesheetOverdueNotificationWithPreferenceForTeamLeadDataTable = CType(MyBase.Clone,vueTimesheetOverdueNotificationWithPreferenceForTeamLeadDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vueTimesheetOverdueNotificationWithPreferenceForTeamLeadDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEmployeeName = MyBase.Columns("EmployeeName")
            Me.columnAccountEmployeeId = MyBase.Columns("AccountEmployeeId")
            Me.columnAccountId = MyBase.Columns("AccountId")
            Me.columnEMailAddress = MyBase.Columns("EMailAddress")
            Me.columnLastScheduledEmailSentTime = MyBase.Columns("LastScheduledEmailSentTime")
            Me.columnCultureInfoName = MyBase.Columns("CultureInfoName")
            Me.columnTimesheetOverdueAfterDays = MyBase.Columns("TimesheetOverdueAfterDays")
            Me.columnSystemTimesheetPeriodType = MyBase.Columns("SystemTimesheetPeriodType")
            Me.columnWeekStartDay = MyBase.Columns("WeekStartDay")
            Me.columnSystemInitialDayOfFirstPeriod = MyBase.Columns("SystemInitialDayOfFirstPeriod")
            Me.columnSystemInitialDayOfLastPeriod = MyBase.Columns("SystemInitialDayOfLastPeriod")
            Me.columnInitialDayOfTheMonth = MyBase.Columns("InitialDayOfTheMonth")
            Me.columnScheduledEmailSendTime = MyBase.Columns("ScheduledEmailSendTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEmployeeName = New Global.System.Data.DataColumn("EmployeeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeName)
            Me.columnAccountEmployeeId = New Global.System.Data.DataColumn("AccountEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountEmployeeId)
            Me.columnAccountId = New Global.System.Data.DataColumn("AccountId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountId)
            Me.columnEMailAddress = New Global.System.Data.DataColumn("EMailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailAddress)
            Me.columnLastScheduledEmailSentTime = New Global.System.Data.DataColumn("LastScheduledEmailSentTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastScheduledEmailSentTime)
            Me.columnCultureInfoName = New Global.System.Data.DataColumn("CultureInfoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCultureInfoName)
            Me.columnTimesheetOverdueAfterDays = New Global.System.Data.DataColumn("TimesheetOverdueAfterDays", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimesheetOverdueAfterDays)
            Me.columnSystemTimesheetPeriodType = New Global.System.Data.DataColumn("SystemTimesheetPeriodType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemTimesheetPeriodType)
            Me.columnWeekStartDay = New Global.System.Data.DataColumn("WeekStartDay", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeekStartDay)
            Me.columnSystemInitialDayOfFirstPeriod = New Global.System.Data.DataColumn("SystemInitialDayOfFirstPeriod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemInitialDayOfFirstPeriod)
            Me.columnSystemInitialDayOfLastPeriod = New Global.System.Data.DataColumn("SystemInitialDayOfLastPeriod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemInitialDayOfLastPeriod)
            Me.columnInitialDayOfTheMonth = New Global.System.Data.DataColumn("InitialDayOfTheMonth", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInitialDayOfTheMonth)
            Me.columnScheduledEmailSendTime = New Global.System.Data.DataColumn("ScheduledEmailSendTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScheduledEmailSendTime)
            Me.columnAccountEmployeeId.AllowDBNull = false
            Me.columnAccountId.AllowDBNull = false
            Me.columnEMailAddress.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow() As vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow
            Return CType(Me.NewRow,vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRowChanged(Me, New vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRowChangeEvent(CType(e.Row,vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRowChanging(Me, New vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRowChangeEvent(CType(e.Row,vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRowDeleted(Me, New vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRowChangeEvent(CType(e.Row,vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRowDeleting(Me, New vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRowChangeEvent(CType(e.Row,vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow(ByVal row As vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    Partial Public Class vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueTimesheetOverdueNotificationWithPreferenceForTeamLead = CType(Me.Table,vueTimesheetOverdueNotificationWithPreferenceForTeamLeadDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScheduledEmailSendTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForTeamLead.ScheduledEmailSendTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScheduledEmailSendTime' in table 'vueTimesheetOverdueNotif"& _ 
                            "icationWithPreferenceForTeamLead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueTimesheetOverdueNotificationWithPreferenceForTeamLead.ScheduledEmailSendTimeColumn) = value
            End Set
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As vueTimesheetOverdueNotificationWithPreferenceForTeamLeadRow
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
    
    Partial Public Class vueTimesheetDueNotificationEmailWithPreferenceDataTable
        Inherits Global.System.Data.TypedTableBase(Of vueTimesheetDueNotificationEmailWithPreferenceRow)
        
        Private columnScheduledEmailSendTime As Global.System.Data.DataColumn
        
        Private columnEmployeeName As Global.System.Data.DataColumn
        
        Private columnAccountEmployeeId As Global.System.Data.DataColumn
        
        Private columnAccountId As Global.System.Data.DataColumn
        
        Private columnEMailAddress As Global.System.Data.DataColumn
        
        Private columnLastScheduledEmailSentTime As Global.System.Data.DataColumn
        
        Private columnCultureInfoName As Global.System.Data.DataColumn
        
        Private columnTimesheetOverdueAfterDays As Global.System.Data.DataColumn
        
        Private columnSystemTimesheetPeriodType As Global.System.Data.DataColumn
        
        Private columnWeekStartDay As Global.System.Data.DataColumn
        
        Private columnSystemInitialDayOfFirstPeriod As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vueTimesheetDueNotificationEmailWithPreference"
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
        Public ReadOnly Property ScheduledEmailSendTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScheduledEmailSendTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountEmployeeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountEmployeeId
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
        Public ReadOnly Property EMailAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMailAddress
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
        Public ReadOnly Property CultureInfoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCultureInfoName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimesheetOverdueAfterDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimesheetOverdueAfterDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemTimesheetPeriodTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemTimesheetPeriodType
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
        Public ReadOnly Property SystemInitialDayOfFirstPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemInitialDayOfFirstPeriod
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vueTimesheetDueNotificationEmailWithPreferenceRow
            Get
                Return CType(Me.Rows(index),vueTimesheetDueNotificationEmailWithPreferenceRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetDueNotificationEmailWithPreferenceRowChanging As vueTimesheetDueNotificationEmailWithPreferenceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vueTimesheetDueNotificationEmailWithPreferenceRowChanged As vueTimesheetDueNotificationEmailWithPreferenceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvueTimesheetDueNotificationEmailWithPreferenceRow(ByVal row As vueTimesheetDueNotificationEmailWithPreferenceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvueTimesheetDueNotificationEmailWithPreferenceRow( _
                    ByVal ScheduledEmailSendTime As Date,  _
                    ByVal EmployeeName As String,  _
                    ByVal AccountEmployeeId As Integer,  _
                    ByVal AccountId As Integer,  _
                    ByVal EMailAddress As String,  _
                    ByVal LastScheduledEmailSentTime As Date,  _
                    ByVal CultureInfoName As String,  _
                    ByVal TimesheetOverdueAfterDays As Short,  _
                    ByVal SystemTimesheetPeriodType As String,  _
                    ByVal WeekStartDay As Byte,  _
                    ByVal SystemInitialDayOfFirstPeriod As Short) As vueTimesheetDueNotificationEmailWithPreferenceRow
            Dim rowvueTimesheetDueNotificationEmailWithPreferenceRow As vueTimesheetDueNotificationEmailWithPreferenceRow = CType(Me.NewRow,vueTimesheetDueNotificationEmailWithPreferenceRow)
            Dim columnValuesArray() As Object = New Object() {ScheduledEmailSendTime, EmployeeName, AccountEmployeeId, AccountId, EMailAddress, LastScheduledEmailSentTime, CultureInfoName, TimesheetOverdueAfterDays, SystemTimesheetPeriodType, WeekStartDay, SystemInitialDayOfFirstPeriod}
            rowvueTimesheetDueNotificationEmailWithPreferenceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvueTimesheetDueNotificationEmailWithPreferenceRow)
            Return rowvueTimesheetDueNotificationEmailWithPreferenceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vueTimesheetDueNotificationEmailWithPreferenceDataTable = CType(MyBase.Clone,vueTimesheetDueNotificationEmailWithPreferenceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vueTimesheetDueNotificationEmailWithPreferenceDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnScheduledEmailSendTime = MyBase.Columns("ScheduledEmailSendTime")
            Me.columnEmployeeName = MyBase.Columns("EmployeeName")
            Me.columnAccountEmployeeId = MyBase.Columns("AccountEmployeeId")
            Me.columnAccountId = MyBase.Columns("AccountId")
            Me.columnEMailAddress = MyBase.Columns("EMailAddress")
            Me.columnLastScheduledEmailSentTime = MyBase.Columns("LastScheduledEmailSentTime")
            Me.columnCultureInfoName = MyBase.Columns("CultureInfoName")
            Me.columnTimesheetOverdueAfterDays = MyBase.Columns("TimesheetOverdueAfterDays")
            Me.columnSystemTimesheetPeriodType = MyBase.Columns("SystemTimesheetPeriodType")
            Me.columnWeekStartDay = MyBase.Columns("WeekStartDay")
            Me.columnSystemInitialDayOfFirstPeriod = MyBase.Columns("SystemInitialDayOfFirstPeriod")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnScheduledEmailSendTime = New Global.System.Data.DataColumn("ScheduledEmailSendTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScheduledEmailSendTime)
            Me.columnEmployeeName = New Global.System.Data.DataColumn("EmployeeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeName)
            Me.columnAccountEmployeeId = New Global.System.Data.DataColumn("AccountEmployeeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountEmployeeId)
            Me.columnAccountId = New Global.System.Data.DataColumn("AccountId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountId)
            Me.columnEMailAddress = New Global.System.Data.DataColumn("EMailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailAddress)
            Me.columnLastScheduledEmailSentTime = New Global.System.Data.DataColumn("LastScheduledEmailSentTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastScheduledEmailSentTime)
            Me.columnCultureInfoName = New Global.System.Data.DataColumn("CultureInfoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCultureInfoName)
            Me.columnTimesheetOverdueAfterDays = New Global.System.Data.DataColumn("TimesheetOverdueAfterDays", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimesheetOverdueAfterDays)
            Me.columnSystemTimesheetPeriodType = New Global.System.Data.DataColumn("SystemTimesheetPeriodType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemTimesheetPeriodType)
            Me.columnWeekStartDay = New Global.System.Data.DataColumn("WeekStartDay", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeekStartDay)
            Me.columnSystemInitialDayOfFirstPeriod = New Global.System.Data.DataColumn("SystemInitialDayOfFirstPeriod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemInitialDayOfFirstPeriod)
            Me.columnAccountEmployeeId.AllowDBNull = false
            Me.columnAccountId.AllowDBNull = false
            Me.columnEMailAddress.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvueTimesheetDueNotificationEmailWithPreferenceRow() As vueTimesheetDueNotificationEmailWithPreferenceRow
            Return CType(Me.NewRow,vueTimesheetDueNotificationEmailWithPreferenceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vueTimesheetDueNotificationEmailWithPreferenceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vueTimesheetDueNotificationEmailWithPreferenceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vueTimesheetDueNotificationEmailWithPreferenceRowChanged(Me, New vueTimesheetDueNotificationEmailWithPreferenceRowChangeEvent(CType(e.Row,vueTimesheetDueNotificationEmailWithPreferenceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vueTimesheetDueNotificationEmailWithPreferenceRowChanging(Me, New vueTimesheetDueNotificationEmailWithPreferenceRowChangeEvent(CType(e.Row,vueTimesheetDueNotificationEmailWithPreferenceRow), e.Action))
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class vueTimesheetDueNotificationEmailWithPreferenceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As vueTimesheetDueNotificationEmailWithPreferenceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As vueTimesheetDueNotificationEmailWithPreferenceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As vueTimesheetDueNotificationEmailWithPreferenceRow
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
