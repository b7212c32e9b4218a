Namespace dsReportControlTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class vueAccountReportGroupTableAdapter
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
            tableMapping.DataSetTable = "vueAccountReportGroup"
            tableMapping.ColumnMappings.Add("AccountReportGroupId", "AccountReportGroupId")
            tableMapping.ColumnMappings.Add("AccountReportId", "AccountReportId")
            tableMapping.ColumnMappings.Add("ReportGroup", "ReportGroup")
            tableMapping.ColumnMappings.Add("ReportGroupFieldLabel", "ReportGroupFieldLabel")
            tableMapping.ColumnMappings.Add("ReportGroupFieldOrder", "ReportGroupFieldOrder")
            tableMapping.ColumnMappings.Add("SystemReportDataSourceFieldId", "SystemReportDataSourceFieldId")
            tableMapping.ColumnMappings.Add("SystemReportDataSourceId", "SystemReportDataSourceId")
            tableMapping.ColumnMappings.Add("SystemReportDataSourceField", "SystemReportDataSourceField")
            tableMapping.ColumnMappings.Add("SystemReportDataSourceFieldWidth", "SystemReportDataSourceFieldWidth")
            tableMapping.ColumnMappings.Add("DefaultAvailable", "DefaultAvailable")
            tableMapping.ColumnMappings.Add("CurrencyField", "CurrencyField")
            tableMapping.ColumnMappings.Add("Formula", "Formula")
            tableMapping.ColumnMappings.Add("SystemReportDataSourceFieldColumnOrder", "SystemReportDataSourceFieldColumnOrder")
            tableMapping.ColumnMappings.Add("SystemReportFieldTypeId", "SystemReportFieldTypeId")
            tableMapping.ColumnMappings.Add("SystemReportDataSourceFieldCaption", "SystemReportDataSourceFieldCaption")
            tableMapping.ColumnMappings.Add("ReportDataSourceName", "ReportDataSourceName")
            tableMapping.ColumnMappings.Add("ReportDatasource", "ReportDatasource")
            tableMapping.ColumnMappings.Add("ReportDataSourceType", "ReportDataSourceType")
            tableMapping.ColumnMappings.Add("SystemReportFieldType", "SystemReportFieldType")
            tableMapping.ColumnMappings.Add("AccountReportCategoryId", "AccountReportCategoryId")
            tableMapping.ColumnMappings.Add("ReportName", "ReportName")
            tableMapping.ColumnMappings.Add("ReportDescription", "ReportDescription")
            tableMapping.ColumnMappings.Add("ReportIconPath", "ReportIconPath")
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     AccountReportGroupId, AccountReportId, ReportGroup, ReportGroupFie"& _ 
                "ldLabel, ReportGroupFieldOrder, SystemReportDataSourceFieldId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemReportDataSourceId, SystemRe"& _ 
                "portDataSourceField, SystemReportDataSourceFieldWidth, DefaultAvailable, Currenc"& _ 
                "yField, Formula, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemReportDataSourceFieldColumnOrde"& _ 
                "r, SystemReportFieldTypeId, SystemReportDataSourceFieldCaption, ReportDataSourceN"& _ 
                "ame, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ReportDatasource, ReportDataSourceType, SystemReportFieldType, AccountReportC"& _ 
                "ategoryId, ReportName, ReportDescription, ReportIconPath, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "  AccountId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountReportGroup"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     AccountReportGroupId, AccountReportId, ReportGroup, ReportGroupFie"& _ 
                "ldLabel, ReportGroupFieldOrder, SystemReportDataSourceFieldId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemReportDataSourceId, SystemRe"& _ 
                "portDataSourceField, SystemReportDataSourceFieldWidth, DefaultAvailable, Currenc"& _ 
                "yField, Formula, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemReportDataSourceFieldColumnOrde"& _ 
                "r, SystemReportFieldTypeId, SystemReportDataSourceFieldCaption, ReportDataSourceN"& _ 
                "ame, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ReportDatasource, ReportDataSourceType, SystemReportFieldType, AccountReportC"& _ 
                "ategoryId, ReportName, ReportDescription, ReportIconPath, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "  AccountId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountReportGroup"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Where Acc"& _ 
                "ountReportId = @AccountReportId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Order By ReportGroupFieldOrder Desc"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountReportId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountReportId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsReportControl.vueAccountReportGroupDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As dsReportControl.vueAccountReportGroupDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsReportControl.vueAccountReportGroupDataTable = New dsReportControl.vueAccountReportGroupDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetReportGroupsByReportId(ByVal AccountReportId As System.Guid) As dsReportControl.vueAccountReportGroupDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountReportId,System.Guid)
            Dim dataTable As dsReportControl.vueAccountReportGroupDataTable = New dsReportControl.vueAccountReportGroupDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class vueAccountReportSummaryTableAdapter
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
            tableMapping.DataSetTable = "vueAccountReportSummary"
            tableMapping.ColumnMappings.Add("AccountReportSummaryId", "AccountReportSummaryId")
            tableMapping.ColumnMappings.Add("AccountReportGroupId", "AccountReportGroupId")
            tableMapping.ColumnMappings.Add("AccountReportId", "AccountReportId")
            tableMapping.ColumnMappings.Add("SystemReportCalculationTypeId", "SystemReportCalculationTypeId")
            tableMapping.ColumnMappings.Add("AccountReportColumnId", "AccountReportColumnId")
            tableMapping.ColumnMappings.Add("SummaryCaption", "SummaryCaption")
            tableMapping.ColumnMappings.Add("IsShowGroupTotal", "IsShowGroupTotal")
            tableMapping.ColumnMappings.Add("IsShowGrandTotal", "IsShowGrandTotal")
            tableMapping.ColumnMappings.Add("CalculationType", "CalculationType")
            tableMapping.ColumnMappings.Add("ReportGroup", "ReportGroup")
            tableMapping.ColumnMappings.Add("ReportGroupFieldLabel", "ReportGroupFieldLabel")
            tableMapping.ColumnMappings.Add("ReportGroupFieldOrder", "ReportGroupFieldOrder")
            tableMapping.ColumnMappings.Add("Caption", "Caption")
            tableMapping.ColumnMappings.Add("ColumnOrder", "ColumnOrder")
            tableMapping.ColumnMappings.Add("ReportName", "ReportName")
            tableMapping.ColumnMappings.Add("ReportDescription", "ReportDescription")
            tableMapping.ColumnMappings.Add("ReportIconPath", "ReportIconPath")
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            tableMapping.ColumnMappings.Add("ReportDataSourceName", "ReportDataSourceName")
            tableMapping.ColumnMappings.Add("ReportDatasource", "ReportDatasource")
            tableMapping.ColumnMappings.Add("ReportDataSourceType", "ReportDataSourceType")
            tableMapping.ColumnMappings.Add("SystemReportDataSourceField", "SystemReportDataSourceField")
            tableMapping.ColumnMappings.Add("SystemReportDataSourceFieldWidth", "SystemReportDataSourceFieldWidth")
            tableMapping.ColumnMappings.Add("DefaultAvailable", "DefaultAvailable")
            tableMapping.ColumnMappings.Add("CurrencyField", "CurrencyField")
            tableMapping.ColumnMappings.Add("Formula", "Formula")
            tableMapping.ColumnMappings.Add("SystemReportDataSourceFieldColumnOrder", "SystemReportDataSourceFieldColumnOrder")
            tableMapping.ColumnMappings.Add("SystemReportFieldTypeId", "SystemReportFieldTypeId")
            tableMapping.ColumnMappings.Add("SystemReportDataSourceFieldCaption", "SystemReportDataSourceFieldCaption")
            tableMapping.ColumnMappings.Add("SystemReportFieldType", "SystemReportFieldType")
            tableMapping.ColumnMappings.Add("ShowCurrencyCodeInSummary", "ShowCurrencyCodeInSummary")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     AccountReportSummaryId, AccountReportGroupId, AccountReportId, Sy"& _ 
                "stemReportCalculationTypeId, AccountReportColumnId, SummaryCaption, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      IsS"& _ 
                "howGroupTotal, IsShowGrandTotal, CalculationType, ReportGroup, ReportGroupFieldLa"& _ 
                "bel, ReportGroupFieldOrder, Caption, ColumnOrder, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ReportNam"& _ 
                "e, ReportDescription, ReportIconPath, AccountId, ReportDataSourceName, ReportData"& _ 
                "source, ReportDataSourceType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemReportDataSourceField, Sys"& _ 
                "temReportDataSourceFieldWidth, DefaultAvailable, CurrencyField, Formula, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"      "& _ 
                "                SystemReportDataSourceFieldColumnOrder, SystemReportFieldTypeId, "& _ 
                "SystemReportDataSourceFieldCaption, SystemReportFieldType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"              "& _ 
                "        ShowCurrencyCodeInSummary"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountReportSummary"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     AccountReportSummaryId, AccountReportGroupId, AccountReportId, Sy"& _ 
                "stemReportCalculationTypeId, AccountReportColumnId, SummaryCaption, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      IsS"& _ 
                "howGroupTotal, IsShowGrandTotal, CalculationType, ReportGroup, ReportGroupFieldLa"& _ 
                "bel, ReportGroupFieldOrder, Caption, ColumnOrder, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ReportNam"& _ 
                "e, ReportDescription, ReportIconPath, AccountId, ReportDataSourceName, ReportData"& _ 
                "source, ReportDataSourceType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemReportDataSourceField, Sys"& _ 
                "temReportDataSourceFieldWidth, DefaultAvailable, CurrencyField, Formula, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"      "& _ 
                "                SystemReportDataSourceFieldColumnOrder, SystemReportFieldTypeId, "& _ 
                "SystemReportDataSourceFieldCaption, SystemReportFieldType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"              "& _ 
                "        ShowCurrencyCodeInSummary"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountReportSummary"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     "& _ 
                "(AccountReportId = @AccountReportId)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY ReportGroupFieldOrder, ColumnOrder"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountReportId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountReportId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsReportControl.vueAccountReportSummaryDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As dsReportControl.vueAccountReportSummaryDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsReportControl.vueAccountReportSummaryDataTable = New dsReportControl.vueAccountReportSummaryDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForSummary(ByVal AccountReportId As System.Guid) As dsReportControl.vueAccountReportSummaryDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AccountReportId,System.Guid)
            Dim dataTable As dsReportControl.vueAccountReportSummaryDataTable = New dsReportControl.vueAccountReportSummaryDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
