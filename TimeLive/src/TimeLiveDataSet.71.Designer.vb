Option Strict Off
Option Explicit On

Partial Public Class TimeLiveDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vueAccountEmployeeWorkingDaysRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountEmployeeWorkingDays As vueAccountEmployeeWorkingDaysDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueAccountEmployeeWorkingDays = CType(Me.Table,vueAccountEmployeeWorkingDaysDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeId() As Integer
            Get
                Dim r As Integer = CType(Me(Me.tablevueAccountEmployeeWorkingDays.AccountEmployeeIdColumn),Integer)
                Return r
            End Get
            Set
                Me(Me.tablevueAccountEmployeeWorkingDays.AccountEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WorkingDayNo() As Byte
            Get
                Dim r As Byte = CType(Me(Me.tablevueAccountEmployeeWorkingDays.WorkingDayNoColumn),Byte)
                Return r
            End Get
            Set
                Me(Me.tablevueAccountEmployeeWorkingDays.WorkingDayNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WorkingDay() As String
            Get
                Dim r As String = CType(Me(Me.tablevueAccountEmployeeWorkingDays.WorkingDayColumn),String)
                Return r
            End Get
            Set
                Me(Me.tablevueAccountEmployeeWorkingDays.WorkingDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoursPerDay() As Double
            Get
                Dim r As Double = CType(Me(Me.tablevueAccountEmployeeWorkingDays.HoursPerDayColumn),Double)
                Return r
            End Get
            Set
                Me(Me.tablevueAccountEmployeeWorkingDays.HoursPerDayColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vueAccountProjectTaskTimesheetRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountProjectTaskTimesheet As vueAccountProjectTaskTimesheetDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueAccountProjectTaskTimesheet = CType(Me.Table,vueAccountProjectTaskTimesheetDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectTaskId() As Long
            Get
                Dim r As Long = CType(Me(Me.tablevueAccountProjectTaskTimesheet.AccountProjectTaskIdColumn),Long)
                Return r
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskTimesheet.AccountProjectTaskIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParentAccountProjectTaskId() As Long
            Get
                Try 
                    Dim r As Long = CType(Me(Me.tablevueAccountProjectTaskTimesheet.ParentAccountProjectTaskIdColumn),Long)
                    Return r
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentAccountProjectTaskId' in table 'vueAccountProjectTaskTi"& _ 
                            "mesheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskTimesheet.ParentAccountProjectTaskIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaskName() As String
            Get
                Dim r As String = CType(Me(Me.tablevueAccountProjectTaskTimesheet.TaskNameColumn),String)
                Return r
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskTimesheet.TaskNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaskCode() As String
            Get
                Try 
                    Dim r As String = CType(Me(Me.tablevueAccountProjectTaskTimesheet.TaskCodeColumn),String)
                    Return r
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskCode' in table 'vueAccountProjectTaskTimesheet' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountProjectTaskTimesheet.TaskCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParentAccountProjectTaskIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskTimesheet.ParentAccountProjectTaskIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParentAccountProjectTaskIdNull()
            Me(Me.tablevueAccountProjectTaskTimesheet.ParentAccountProjectTaskIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTaskCodeNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountProjectTaskTimesheet.TaskCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTaskCodeNull()
            Me(Me.tablevueAccountProjectTaskTimesheet.TaskCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AccountProjectTaskTimesheetRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccountProjectTaskTimesheet As AccountProjectTaskTimesheetDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccountProjectTaskTimesheet = CType(Me.Table,AccountProjectTaskTimesheetDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectTaskId() As Long
            Get
                Dim r As Long = CType(Me(Me.tableAccountProjectTaskTimesheet.AccountProjectTaskIdColumn),Long)
                Return r
            End Get
            Set
                Me(Me.tableAccountProjectTaskTimesheet.AccountProjectTaskIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParentAccountProjectTaskId() As Long
            Get
                Try 
                    Dim r As Long = CType(Me(Me.tableAccountProjectTaskTimesheet.ParentAccountProjectTaskIdColumn),Long)
                    Return r
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentAccountProjectTaskId' in table 'AccountProjectTaskTimesh"& _ 
                            "eet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTaskTimesheet.ParentAccountProjectTaskIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaskName() As String
            Get
                Dim r As String = CType(Me(Me.tableAccountProjectTaskTimesheet.TaskNameColumn),String)
                Return r
            End Get
            Set
                Me(Me.tableAccountProjectTaskTimesheet.TaskNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaskCode() As String
            Get
                Try 
                    Dim r As String = CType(Me(Me.tableAccountProjectTaskTimesheet.TaskCodeColumn),String)
                    Return r
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskCode' in table 'AccountProjectTaskTimesheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectTaskTimesheet.TaskCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectTaskTimesheetRowParent() As AccountProjectTaskTimesheetRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AccountProjectTask"& _ 
                            "_AccountProjectTask2")),AccountProjectTaskTimesheetRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AccountProjectTask_AccountProjectTask2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParentAccountProjectTaskIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountProjectTaskTimesheet.ParentAccountProjectTaskIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParentAccountProjectTaskIdNull()
            Me(Me.tableAccountProjectTaskTimesheet.ParentAccountProjectTaskIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTaskCodeNull() As Boolean
            Return Me.IsNull(Me.tableAccountProjectTaskTimesheet.TaskCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTaskCodeNull()
            Me(Me.tableAccountProjectTaskTimesheet.TaskCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetAccountProjectTaskCommentsRows() As AccountProjectTaskCommentsRow()
            If (Me.Table.ChildRelations("FK_AccountProjectTaskComments_AccountProjectTask1"& _ 
                        "") Is Nothing) Then
                Return New AccountProjectTaskCommentsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AccountProjectTaskComments_AccountProjectTask1")),AccountProjectTaskCommentsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetAccountProjectTaskAttachmentRows() As AccountProjectTaskAttachmentRow()
            If (Me.Table.ChildRelations("FK_AccountProjectTaskAttachment_AccountProjectTask"& _ 
                        "1") Is Nothing) Then
                Return New AccountProjectTaskAttachmentRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AccountProjectTaskAttachment_AccountProjectTask1")),AccountProjectTaskAttachmentRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetAccountProjectTaskTimesheetRows() As AccountProjectTaskTimesheetRow()
            If (Me.Table.ChildRelations("FK_AccountProjectTask_AccountProjectTask2") Is Nothing) Then
                Return New AccountProjectTaskTimesheetRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AccountProjectTa"& _ 
                                "sk_AccountProjectTask2")),AccountProjectTaskTimesheetRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetAccountProjectTaskEmployeeRows() As AccountProjectTaskEmployeeRow()
            If (Me.Table.ChildRelations("FK_AccountProjectTaskEmployee_AccountProjectTask1") Is Nothing) Then
                Return New AccountProjectTaskEmployeeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AccountProjectTas"& _ 
                                "kEmployee_AccountProjectTask1")),AccountProjectTaskEmployeeRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetAccountExpenseEntryRows() As AccountExpenseEntryRow()
            If (Me.Table.ChildRelations("FK_AccountExpenseEntry_AccountProjectTask1") Is Nothing) Then
                Return New AccountExpenseEntryRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AccountExpenseEn"& _ 
                                "try_AccountProjectTask1")),AccountExpenseEntryRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vueAccountEmployeeProjectRow
        Inherits Global.System.Data.DataRow
        
        Private tablevueAccountEmployeeProject As vueAccountEmployeeProjectDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevueAccountEmployeeProject = CType(Me.Table,vueAccountEmployeeProjectDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectId() As Integer
            Get
                Dim r As Integer = CType(Me(Me.tablevueAccountEmployeeProject.AccountProjectIdColumn),Integer)
                Return r
            End Get
            Set
                Me(Me.tablevueAccountEmployeeProject.AccountProjectIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountId() As Integer
            Get
                Dim r As Integer = CType(Me(Me.tablevueAccountEmployeeProject.AccountIdColumn),Integer)
                Return r
            End Get
            Set
                Me(Me.tablevueAccountEmployeeProject.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectName() As String
            Get
                Dim r As String = CType(Me(Me.tablevueAccountEmployeeProject.ProjectNameColumn),String)
                Return r
            End Get
            Set
                Me(Me.tablevueAccountEmployeeProject.ProjectNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountProjectEmployeeId() As Long
            Get
                Try 
                    Dim r As Long = CType(Me(Me.tablevueAccountEmployeeProject.AccountProjectEmployeeIdColumn),Long)
                    Return r
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountProjectEmployeeId' in table 'vueAccountEmployeeProject'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeProject.AccountProjectEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountEmployeeId() As Integer
            Get
                Dim r As Integer = CType(Me(Me.tablevueAccountEmployeeProject.AccountEmployeeIdColumn),Integer)
                Return r
            End Get
            Set
                Me(Me.tablevueAccountEmployeeProject.AccountEmployeeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsDisabled() As Boolean
            Get
                Dim r As Boolean = CType(Me(Me.tablevueAccountEmployeeProject.IsDisabledColumn),Boolean)
                Return r
            End Get
            Set
                Me(Me.tablevueAccountEmployeeProject.IsDisabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientDepartment() As String
            Get
                Try 
                    Dim r As String = CType(Me(Me.tablevueAccountEmployeeProject.ClientDepartmentColumn),String)
                    Return r
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientDepartment' in table 'vueAccountEmployeeProject' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeProject.ClientDepartmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientName() As String
            Get
                Try 
                    Dim r As String = CType(Me(Me.tablevueAccountEmployeeProject.ClientNameColumn),String)
                    Return r
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientName' in table 'vueAccountEmployeeProject' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevueAccountEmployeeProject.ClientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountProjectEmployeeIdNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeProject.AccountProjectEmployeeIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountProjectEmployeeIdNull()
            Me(Me.tablevueAccountEmployeeProject.AccountProjectEmployeeIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClientDepartmentNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeProject.ClientDepartmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClientDepartmentNull()
            Me(Me.tablevueAccountEmployeeProject.ClientDepartmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClientNameNull() As Boolean
            Return Me.IsNull(Me.tablevueAccountEmployeeProject.ClientNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClientNameNull()
            Me(Me.tablevueAccountEmployeeProject.ClientNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SystemInvoiceBillingTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableSystemInvoiceBillingType As SystemInvoiceBillingTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSystemInvoiceBillingType = CType(Me.Table,SystemInvoiceBillingTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InvoiceBillingTypeId() As Global.System.Guid
            Get
                Return CType(Me(Me.tableSystemInvoiceBillingType.InvoiceBillingTypeIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableSystemInvoiceBillingType.InvoiceBillingTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InvoiceBillingType() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemInvoiceBillingType.InvoiceBillingTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceBillingType' in table 'SystemInvoiceBillingType' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemInvoiceBillingType.InvoiceBillingTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInvoiceBillingTypeNull() As Boolean
            Return Me.IsNull(Me.tableSystemInvoiceBillingType.InvoiceBillingTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInvoiceBillingTypeNull()
            Me(Me.tableSystemInvoiceBillingType.InvoiceBillingTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AccountProjectCodeRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccountProjectCode As AccountProjectCodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccountProjectCode = CType(Me.Table,AccountProjectCodeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectCode() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAccountProjectCode.ProjectCodeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectCode' in table 'AccountProjectCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountProjectCode.ProjectCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProjectCodeNull() As Boolean
            Return Me.IsNull(Me.tableAccountProjectCode.ProjectCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProjectCodeNull()
            Me(Me.tableAccountProjectCode.ProjectCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class SystemTimeEntryHoursFormatRow
        Inherits Global.System.Data.DataRow
        
        Private tableSystemTimeEntryHoursFormat As SystemTimeEntryHoursFormatDataTable
        
    End Class
    
End Class
