Namespace AccountTimeExpenseBillingTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class AccountEmployeeTimeEntryForParentViewTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "AccountEmployeeTimeEntryForParentView"
            tableMapping.ColumnMappings.Add("TaskName", "TaskName")
            tableMapping.ColumnMappings.Add("AccountClientId", "AccountClientId")
            tableMapping.ColumnMappings.Add("ProjectName", "ProjectName")
            tableMapping.ColumnMappings.Add("AccountProjectId", "AccountProjectId")
            tableMapping.ColumnMappings.Add("BillingRateCurrencyId", "BillingRateCurrencyId")
            tableMapping.ColumnMappings.Add("Approved", "Approved")
            tableMapping.ColumnMappings.Add("TotalMinutes", "TotalMinutes")
            tableMapping.ColumnMappings.Add("TotalHours", "TotalHours")
            tableMapping.ColumnMappings.Add("Amount", "Amount")
            tableMapping.ColumnMappings.Add("PartyNick", "PartyNick")
            tableMapping.ColumnMappings.Add("Billed", "Billed")
            tableMapping.ColumnMappings.Add("BillingRateExchangeRate", "BillingRateExchangeRate")
            tableMapping.ColumnMappings.Add("TimesheetDescription", "TimesheetDescription")
            tableMapping.ColumnMappings.Add("BillingRate", "BillingRate")
            tableMapping.ColumnMappings.Add("ParentAccountProjectTaskId", "ParentAccountProjectTaskId")
            tableMapping.ColumnMappings.Add("AccountProjectTaskId", "AccountProjectTaskId")
            tableMapping.ColumnMappings.Add("AccountEmployeeTimeEntryId", "AccountEmployeeTimeEntryId")
            tableMapping.ColumnMappings.Add("TimeEntryDate", "TimeEntryDate")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.System.Configuration.ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     ISNULL(AccountProjectTask_1.TaskName, b.TaskName) AS TaskName, AccountProje"& _ 
                "ct.AccountClientId, AccountProject.ProjectName, AccountProject.AccountProjectId,"& _ 
                " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      AccountEmployeeTimeEntry.BillingRateCurrencyId"& _ 
                ", AccountEmployeeTimeEntry.Approved, SUM(DATEPART(hh, AccountEmployeeTimeEntry."& _ 
                "TotalTime) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      * 60 + DATEPART(n, AccountEmployeeTimeEntry.TotalTime"& _ 
                ")) AS TotalMinutes, SUM(ROUND(CONVERT(float, DATEPART(hh, AccountEmployeeTimeEnt"& _ 
                "ry.TotalTime) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      * 60 + DATEPART(n, AccountEmployeeTimeEntry.Total"& _ 
                "Time)) / 60, 2)) AS TotalHours, SUM(AccountEmployeeTimeEntry.BillingRate * DATEPA"& _ 
                "RT(hh, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      AccountEmployeeTimeEntry.TotalT"& _ 
                "ime)) AS Amount, AccountParty.PartyNick, AccountEmployeeTimeEntry.Billed, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 "& _ 
                "     AccountEmployeeTimeEntry.BillingRateExchangeRate, AccountEmployeeTimeEntry.Des"& _ 
                "cription AS TimesheetDescription, AccountEmployeeTimeEntry.BillingRate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             "& _ 
                "         b.ParentAccountProjectTaskId, b.AccountProjectTaskId, AccountEmployeeTimeEntr"& _ 
                "y.AccountEmployeeTimeEntryId, AccountEmployeeTimeEntry.TimeEntryDate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM        "& _ 
                " AccountParty RIGHT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          (SELECT     IsBillable, Acco"& _ 
                "untProjectID, AccountProjectTaskId, TaskName, ParentAccountProjectTaskId" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               "& _ 
                "             FROM          dbo.AccountProjectTaskWithParentTask(NULL) AS AccountProjectT"& _ 
                "askWithParentTask_1) AS b INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      AccountEmployeeTimeEntry ON "& _ 
                "b.AccountProjectTaskId = AccountEmployeeTimeEntry.AccountProjectTaskId INNER JOI"& _ 
                "N" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      AccountProject ON AccountEmployeeTimeEntry.AccountP"& _ 
                "rojectId = AccountProject.AccountProjectId ON " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      AccountParty.Acco"& _ 
                "untPartyId = AccountProject.AccountClientId LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Account"& _ 
                "ProjectTask AS AccountProjectTask_1 ON b.ParentAccountProjectTaskId = AccountPro"& _ 
                "jectTask_1.AccountProjectTaskId" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (AccountEmployeeTimeEntry.Approved = 1"& _ 
                ") AND (ISNULL(AccountEmployeeTimeEntry.Billed, 0) = 0)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GROUP BY AccountProject.AccountClientI"& _ 
                "d, AccountProject.ProjectName, AccountProject.AccountProjectId, AccountEmployeeT"& _ 
                "imeEntry.Approved, AccountParty.PartyNick, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ISNULL(AccountProjectTask_1"& _ 
                ".TaskName, b.TaskName), AccountEmployeeTimeEntry.Description, AccountEmployeeTime"& _ 
                "Entry.BillingRateExchangeRate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      AccountEmployeeTimeEntry.Billed,"& _ 
                " AccountEmployeeTimeEntry.BillingRateCurrencyId, b.ParentAccountProjectTaskId, A"& _ 
                "ccountEmployeeTimeEntry.BillingRate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      b.AccountProjectTaskId, AccountEmployeeT"& _ 
                "imeEntry.AccountEmployeeTimeEntryId, AccountEmployeeTimeEntry.TimeEntryDate"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     ISNULL(AccountProjectTask_1.TaskName, b.TaskName) AS TaskName, AccountProje"& _ 
                "ct.AccountClientId, AccountProject.ProjectName, AccountProject.AccountProjectId,"& _ 
                " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      AccountEmployeeTimeEntry.BillingRateCurrencyId"& _ 
                ", AccountEmployeeTimeEntry.Approved, SUM(DATEPART(hh, AccountEmployeeTimeEntry."& _ 
                "TotalTime) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      * 60 + DATEPART(n, AccountEmployeeTimeEntry.TotalTime"& _ 
                ")) AS TotalMinutes, SUM(ROUND(CONVERT(float, DATEPART(hh, AccountEmployeeTimeEnt"& _ 
                "ry.TotalTime) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      * 60 + DATEPART(n, AccountEmployeeTimeEntry.Total"& _ 
                "Time)) / 60, 2)) AS TotalHours, SUM(AccountEmployeeTimeEntry.BillingRate * DATEPA"& _ 
                "RT(hh, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      AccountEmployeeTimeEntry.TotalT"& _ 
                "ime)) AS Amount, AccountParty.PartyNick, AccountEmployeeTimeEntry.Billed, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 "& _ 
                "     AccountEmployeeTimeEntry.BillingRateExchangeRate, AccountEmployeeTimeEntry.Des"& _ 
                "cription AS TimesheetDescription, AccountEmployeeTimeEntry.BillingRate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             "& _ 
                "         ISNULL(b.ParentAccountProjectTaskId, b.AccountProjectTaskId) AS ParentAccount"& _ 
                "ProjectTaskId, AccountEmployeeTimeEntry.AccountEmployeeTimeEntryId, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "& _ 
                "  AccountEmployeeTimeEntry.TimeEntryDate, b.AccountProjectTaskId" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         AccountPa"& _ 
                "rty RIGHT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          (SELECT     IsBillable, AccountProjectID,"& _ 
                " AccountProjectTaskId, TaskName, ParentAccountProjectTaskId" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            FRO"& _ 
                "M          dbo.AccountProjectTaskWithParentTask(NULL) AS AccountProjectTaskWithParent"& _ 
                "Task_1) AS b INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      AccountEmployeeTimeEntry ON b.AccountP"& _ 
                "rojectTaskId = AccountEmployeeTimeEntry.AccountProjectTaskId INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  "& _ 
                "    AccountProject ON AccountEmployeeTimeEntry.AccountProjectId = AccountProject.Ac"& _ 
                "countProjectId ON " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      AccountParty.AccountPartyId = Accoun"& _ 
                "tProject.AccountClientId LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      AccountProjectTask AS Accou"& _ 
                "ntProjectTask_1 ON b.ParentAccountProjectTaskId = AccountProjectTask_1.AccountPro"& _ 
                "jectTaskId" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (AccountEmployeeTimeEntry.Approved = 1) AND (AccountEmplo"& _ 
                "yeeTimeEntry.Billed <> 1) AND (AccountProject.AccountProjectId = @AccountProjectI"& _ 
                "d) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      (b.ParentAccountProjectTaskId = @ParentAccountProje"& _ 
                "ctTaskId) AND (AccountEmployeeTimeEntry.TimeEntryDate >= @BillingCycleStartDate)"& _ 
                " AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      (AccountEmployeeTimeEntry.TimeEntryDate <= @BillingCycleE"& _ 
                "ndDate) OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      (AccountEmployeeTimeEntry.Approved = 1) AND (Accoun"& _ 
                "tEmployeeTimeEntry.Billed <> 1) AND (AccountProject.AccountProjectId = @AccountPr"& _ 
                "ojectId) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      (AccountEmployeeTimeEntry.TimeEntryDate >= @Billing"& _ 
                "CycleStartDate) AND (AccountEmployeeTimeEntry.TimeEntryDate <= @BillingCycleEndDa"& _ 
                "te) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      (b.AccountProjectTaskId = @ParentAccountProjectTaskI"& _ 
                "d)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GROUP BY AccountProject.AccountClientId, AccountProject.ProjectName, Accoun"& _ 
                "tProject.AccountProjectId, AccountEmployeeTimeEntry.Approved, AccountParty.PartyN"& _ 
                "ick, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ISNULL(AccountProjectTask_1.TaskName, b.TaskName), Acco"& _ 
                "untEmployeeTimeEntry.Description, AccountEmployeeTimeEntry.BillingRateExchangeRat"& _ 
                "e, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      AccountEmployeeTimeEntry.Billed, AccountEmployeeTimeEn"& _ 
                "try.BillingRateCurrencyId, ISNULL(b.ParentAccountProjectTaskId, b.AccountProjectT"& _ 
                "askId), " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      AccountEmployeeTimeEntry.BillingRate, AccountEmployeeT"& _ 
                "imeEntry.AccountEmployeeTimeEntryId, AccountEmployeeTimeEntry.TimeEntryDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             "& _ 
                "         b.AccountProjectTaskId"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountProjectId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountProjectId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParentAccountProjectTaskId", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParentAccountProjectTaskId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillingCycleStartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillingCycleEndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeEntryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AccountTimeExpenseBilling.AccountEmployeeTimeEntryForParentViewDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As AccountTimeExpenseBilling.AccountEmployeeTimeEntryForParentViewDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AccountTimeExpenseBilling.AccountEmployeeTimeEntryForParentViewDataTable = New AccountTimeExpenseBilling.AccountEmployeeTimeEntryForParentViewDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByParentAccountProjectTaskId(ByVal AccountProjectId As Integer, ByVal ParentAccountProjectTaskId As Long, ByVal BillingCycleStartDate As Date, ByVal BillingCycleEndDate As Date) As AccountTimeExpenseBilling.AccountEmployeeTimeEntryForParentViewDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountProjectId,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ParentAccountProjectTaskId,Long)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(BillingCycleStartDate,Date)
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(BillingCycleEndDate,Date)
            Dim dataTable As AccountTimeExpenseBilling.AccountEmployeeTimeEntryForParentViewDataTable = New AccountTimeExpenseBilling.AccountEmployeeTimeEntryForParentViewDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
