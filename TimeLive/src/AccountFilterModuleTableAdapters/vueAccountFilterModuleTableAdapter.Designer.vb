Option Strict Off
Option Explicit On

Namespace AccountFilterModuleTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class vueAccountFilterModuleTableAdapter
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
            tableMapping.DataSetTable = "vueAccountFilterModule"
            tableMapping.ColumnMappings.Add("AccountFilterModuleId", "AccountFilterModuleId")
            tableMapping.ColumnMappings.Add("SystemFilterModuleId", "SystemFilterModuleId")
            tableMapping.ColumnMappings.Add("SystemFilterModuleFieldId", "SystemFilterModuleFieldId")
            tableMapping.ColumnMappings.Add("AccountId", "AccountId")
            tableMapping.ColumnMappings.Add("AccountEmployeeId", "AccountEmployeeId")
            tableMapping.ColumnMappings.Add("AccountFilterModuleName", "AccountFilterModuleName")
            tableMapping.ColumnMappings.Add("CreatedOn", "CreatedOn")
            tableMapping.ColumnMappings.Add("CreatedByEmployeeId", "CreatedByEmployeeId")
            tableMapping.ColumnMappings.Add("ModifiedOn", "ModifiedOn")
            tableMapping.ColumnMappings.Add("ModifiedByEmployeeId", "ModifiedByEmployeeId")
            tableMapping.ColumnMappings.Add("SystemFilterModuleFieldName", "SystemFilterModuleFieldName")
            tableMapping.ColumnMappings.Add("IsGridViewFilter", "IsGridViewFilter")
            tableMapping.ColumnMappings.Add("SystemFilterModuleName", "SystemFilterModuleName")
            tableMapping.ColumnMappings.Add("AccountFilterModuleDefaultName", "AccountFilterModuleDefaultName")
            tableMapping.ColumnMappings.Add("AccountFilterModuleText", "AccountFilterModuleText")
            tableMapping.ColumnMappings.Add("SystemFilterModuleFieldCaption", "SystemFilterModuleFieldCaption")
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(7) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     AccountFilterModuleId, SystemFilterModuleId, SystemFilterModuleFieldId, A"& _ 
                "ccountId, AccountEmployeeId, AccountFilterModuleName, CreatedOn, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                " & _ 
                "      CreatedByEmployeeId, ModifiedOn, ModifiedByEmployeeId, SystemFilterModuleFieldN"& _ 
                "ame, IsGridViewFilter, SystemFilterModuleName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                " & _ 
                "      AccountFilterModuleDefaultName, AccountFilterModuleText, SystemFilterModuleFi"& _ 
                "eldCaption"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountFilterModule"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Syste"& _ 
                "mFilterModuleId = @SystemFilterModuleId) AND (SystemFilterModuleFieldId = @Syst"& _ 
                "emFilterModuleFieldId) AND (AccountEmployeeId = @AccountEmployeeId)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemFilterModuleId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemFilterModuleId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemFilterModuleFieldId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemFilterModuleFieldId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT AccountEmployeeId, AccountFilterModuleDefaultName, AccountFilterModuleId,"& _ 
                " AccountFilterModuleName, AccountFilterModuleText, AccountId, CreatedByEmployeeI"& _ 
                "d, CreatedOn, IsGridViewFilter, ModifiedByEmployeeId, ModifiedOn, SystemFilterMo"& _ 
                "duleFieldCaption, SystemFilterModuleFieldId, SystemFilterModuleFieldName, System"& _ 
                "FilterModuleId, SystemFilterModuleName FROM vueAccountFilterModule"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT     AccountFilterModuleId, SystemFilterModuleId, SystemFilterModuleFieldId, A"& _ 
                "ccountId, AccountEmployeeId, AccountFilterModuleName, CreatedOn, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                " & _ 
                "      CreatedByEmployeeId, ModifiedOn, ModifiedByEmployeeId, SystemFilterModuleFieldN"& _ 
                "ame, IsGridViewFilter, SystemFilterModuleName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                " & _ 
                "      AccountFilterModuleDefaultName, AccountFilterModuleText, SystemFilterModuleFi"& _ 
                "eldCaption"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountFilterModule"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Syste"& _ 
                "mFilterModuleId = @SystemFilterModuleId) AND (SystemFilterModuleFieldId = @Syst"& _ 
                "emFilterModuleFieldId) AND (AccountEmployeeId = @AccountEmployeeId) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                " & _ 
                "      AND (AccountFilterModuleText = @AccountFilterModuleText)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemFilterModuleId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemFilterModuleId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemFilterModuleFieldId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemFilterModuleFieldId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountFilterModuleText", Global.System.Data.SqlDbType.NVarChar, 2000, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountFilterModuleText", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT AccountEmployeeId, AccountFilterModuleDefaultName, AccountFilterModuleId,"& _ 
                " AccountFilterModuleName, AccountFilterModuleText, AccountId, CreatedByEmployeeI"& _ 
                "d, CreatedOn, IsGridViewFilter, ModifiedByEmployeeId, ModifiedOn, SystemFilterMo"& _ 
                "duleFieldCaption, SystemFilterModuleFieldId, SystemFilterModuleFieldName, System"& _ 
                "FilterModuleId, SystemFilterModuleName FROM vueAccountFilterModule WHERE (System"& _ 
                "FilterModuleFieldName = @SystemFilterModuleFieldName)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemFilterModuleFieldName", Global.System.Data.SqlDbType.NVarChar, 200, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemFilterModuleFieldName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT AccountEmployeeId, AccountFilterModuleDefaultName, AccountFilterModuleId,"& _ 
                " AccountFilterModuleName, AccountFilterModuleText, AccountId, CreatedByEmployeeI"& _ 
                "d, CreatedOn, IsGridViewFilter, ModifiedByEmployeeId, ModifiedOn, SystemFilterMo"& _ 
                "duleFieldCaption, SystemFilterModuleFieldId, SystemFilterModuleFieldName, System"& _ 
                "FilterModuleId, SystemFilterModuleName FROM vueAccountFilterModule WHERE (System"& _ 
                "FilterModuleId = @SystemFilterModuleId) AND (AccountEmployeeId = @AccountEmploye"& _ 
                "eId)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemFilterModuleId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemFilterModuleId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT AccountEmployeeId, AccountFilterModuleDefaultName, AccountFilterModuleId,"& _ 
                " AccountFilterModuleName, AccountFilterModuleText, AccountId, CreatedByEmployeeI"& _ 
                "d, CreatedOn, IsGridViewFilter, ModifiedByEmployeeId, ModifiedOn, SystemFilterMo"& _ 
                "duleFieldCaption, SystemFilterModuleFieldId, SystemFilterModuleFieldName, System"& _ 
                "FilterModuleId, SystemFilterModuleName FROM vueAccountFilterModule WHERE (System"& _ 
                "FilterModuleId = @SystemFilterModuleId) AND (SystemFilterModuleFieldName = @Syst"& _ 
                "emFilterModuleFieldName) AND (AccountEmployeeId = @AccountEmployeeId)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemFilterModuleId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemFilterModuleId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemFilterModuleFieldName", Global.System.Data.SqlDbType.NVarChar, 200, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemFilterModuleFieldName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT     AccountEmployeeId, AccountFilterModuleDefaultName, AccountFilterMo"& _ 
                "duleId, AccountFilterModuleName, AccountFilterModuleText, AccountId, CreatedByEm"& _ 
                "ployeeId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      CreatedOn, IsGridViewFilter, ModifiedByEmployeeId," & _ 
                " ModifiedOn, SystemFilterModuleFieldCaption, SystemFilterModuleFieldId, SystemFi"& _ 
                "lterModuleFieldName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemFilterModuleId, System"& _ 
                "FilterModuleName"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         vueAccountFilterModule"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Syste"& _ 
                "mFilterModuleId = @SystemFilterModuleId) AND (AccountEmployeeId = @AccountEmploy"& _ 
                "eeId) AND (AccountFilterModuleText <> '')"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemFilterModuleId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemFilterModuleId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT AccountEmployeeId, AccountFilterModuleDefaultName, AccountFilterModuleId,"& _ 
                " AccountFilterModuleName, AccountFilterModuleText, AccountId, CreatedByEmployeeI"& _ 
                "d, CreatedOn, IsGridViewFilter, ModifiedByEmployeeId, ModifiedOn, SystemFilterMo"& _ 
                "duleFieldCaption, SystemFilterModuleFieldId, SystemFilterModuleFieldName, System"& _ 
                "FilterModuleId, SystemFilterModuleName FROM vueAccountFilterModule WHERE (System"& _ 
                "FilterModuleId = @SystemFilterModuleId) AND (AccountEmployeeId = @AccountEmploye"& _ 
                "eId) AND (IsGridViewFilter = 0)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemFilterModuleId", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "SystemFilterModuleId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountEmployeeId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountEmployeeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetDataByAccountFilterModuleIdandAccountFilterModuleFiledIdandAccountEmployeeId(ByVal SystemFilterModuleId As System.Guid, ByVal SystemFilterModuleFieldId As System.Guid, ByVal AccountEmployeeId As Integer) As AccountFilterModule.vueAccountFilterModuleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(SystemFilterModuleId,System.Guid)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(SystemFilterModuleFieldId,System.Guid)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As AccountFilterModule.vueAccountFilterModuleDataTable = New AccountFilterModule.vueAccountFilterModuleDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As AccountFilterModule.vueAccountFilterModuleDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy() As AccountFilterModule.vueAccountFilterModuleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As AccountFilterModule.vueAccountFilterModuleDataTable = New AccountFilterModule.vueAccountFilterModuleDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBModuleIdandModuleFieldIdandAccountEmployeeIdandAccountFilterModuleText(ByVal SystemFilterModuleId As System.Guid, ByVal SystemFilterModuleFieldId As System.Guid, ByVal AccountEmployeeId As Integer, ByVal AccountFilterModuleText As String) As AccountFilterModule.vueAccountFilterModuleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(SystemFilterModuleId,System.Guid)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(SystemFilterModuleFieldId,System.Guid)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(AccountEmployeeId,Integer)
            If (AccountFilterModuleText Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(AccountFilterModuleText,String)
            End If
            Dim dataTable As AccountFilterModule.vueAccountFilterModuleDataTable = New AccountFilterModule.vueAccountFilterModuleDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBySystemFilterModuleFieldName(ByVal SystemFilterModuleFieldName As String) As AccountFilterModule.vueAccountFilterModuleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (SystemFilterModuleFieldName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SystemFilterModuleFieldName")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(SystemFilterModuleFieldName,String)
            End If
            Dim dataTable As AccountFilterModule.vueAccountFilterModuleDataTable = New AccountFilterModule.vueAccountFilterModuleDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBySystemFilterModuleIdAndAccountEmployeeIdForReset(ByVal SystemFilterModuleId As System.Guid, ByVal AccountEmployeeId As Integer) As AccountFilterModule.vueAccountFilterModuleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(SystemFilterModuleId,System.Guid)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As AccountFilterModule.vueAccountFilterModuleDataTable = New AccountFilterModule.vueAccountFilterModuleDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBySystemFilterModuleIdandSystemFilterModuleFieldName(ByVal SystemFilterModuleId As System.Guid, ByVal SystemFilterModuleFieldName As String, ByVal AccountEmployeeId As Integer) As AccountFilterModule.vueAccountFilterModuleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(SystemFilterModuleId,System.Guid)
            If (SystemFilterModuleFieldName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SystemFilterModuleFieldName")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(SystemFilterModuleFieldName,String)
            End If
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As AccountFilterModule.vueAccountFilterModuleDataTable = New AccountFilterModule.vueAccountFilterModuleDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForDisplayFilters(ByVal SystemFilterModuleId As System.Guid, ByVal AccountEmployeeId As Integer) As AccountFilterModule.vueAccountFilterModuleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(SystemFilterModuleId,System.Guid)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As AccountFilterModule.vueAccountFilterModuleDataTable = New AccountFilterModule.vueAccountFilterModuleDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetvueDataByBySystemFilterModuleIdandAccountEmployeeId(ByVal SystemFilterModuleId As System.Guid, ByVal AccountEmployeeId As Integer) As AccountFilterModule.vueAccountFilterModuleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(SystemFilterModuleId,System.Guid)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AccountEmployeeId,Integer)
            Dim dataTable As AccountFilterModule.vueAccountFilterModuleDataTable = New AccountFilterModule.vueAccountFilterModuleDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
