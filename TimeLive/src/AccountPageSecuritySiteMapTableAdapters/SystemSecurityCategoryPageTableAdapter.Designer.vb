Namespace AccountPageSecuritySiteMapTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class SystemSecurityCategoryPageTableAdapter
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
            tableMapping.DataSetTable = "SystemSecurityCategoryPage"
            tableMapping.ColumnMappings.Add("SystemSecurityCategoryPageId", "SystemSecurityCategoryPageId")
            tableMapping.ColumnMappings.Add("SystemSecurityCategoryId", "SystemSecurityCategoryId")
            tableMapping.ColumnMappings.Add("SequenceNumber", "SequenceNumber")
            tableMapping.ColumnMappings.Add("Folder", "Folder")
            tableMapping.ColumnMappings.Add("SystemCategoryPage", "SystemCategoryPage")
            tableMapping.ColumnMappings.Add("SystemCategoryPageDescription", "SystemCategoryPageDescription")
            tableMapping.ColumnMappings.Add("ParentSystemSecurityCateogoryPageId", "ParentSystemSecurityCateogoryPageId")
            tableMapping.ColumnMappings.Add("IsSiteMapPage", "IsSiteMapPage")
            tableMapping.ColumnMappings.Add("IsCustomizeable", "IsCustomizeable")
            tableMapping.ColumnMappings.Add("IsAllowAdd", "IsAllowAdd")
            tableMapping.ColumnMappings.Add("IsAllowEdit", "IsAllowEdit")
            tableMapping.ColumnMappings.Add("IsAllowDelete", "IsAllowDelete")
            tableMapping.ColumnMappings.Add("IsAllowList", "IsAllowList")
            tableMapping.ColumnMappings.Add("IsShowDataOptions", "IsShowDataOptions")
            tableMapping.ColumnMappings.Add("IsShowTillOptions", "IsShowTillOptions")
            tableMapping.ColumnMappings.Add("IsSystemPage", "IsSystemPage")
            tableMapping.ColumnMappings.Add("ControlLevelPermission", "ControlLevelPermission")
            tableMapping.ColumnMappings.Add("NotShowInPermission", "NotShowInPermission")
            tableMapping.ColumnMappings.Add("SystemFeatureId", "SystemFeatureId")
            tableMapping.ColumnMappings.Add("ParentFolder", "ParentFolder")
            tableMapping.ColumnMappings.Add("ParentSystemCategoryPage", "ParentSystemCategoryPage")
            tableMapping.ColumnMappings.Add("ParentSystemCategoryPageDescription", "ParentSystemCategoryPageDescription")
            tableMapping.ColumnMappings.Add("ParentIsSiteMapPage", "ParentIsSiteMapPage")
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
            Me._commandCollection(0).CommandText = "SELECT     SystemSecurityCategoryPage.SequenceNumber, SystemSecurityCategoryPage.Fo"& _ 
                "lder, SystemSecurityCategoryPage.SystemCategoryPage, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemSecurityCategoryPage.Syst"& _ 
                "emCategoryPageDescription, SystemSecurityCategoryPage.ParentSystemSecurityCateog"& _ 
                "oryPageId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemSecurityCategoryPage.IsSiteMapPage, SystemSec"& _ 
                "urityCategoryPage.IsCustomizeable, SystemSecurityCategoryPage.IsAllowAdd, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"     "& _ 
                "                 SystemSecurityCategoryPage.IsAllowEdit, SystemSecurityCategoryPage."& _ 
                "IsAllowDelete, SystemSecurityCategoryPage.IsAllowList, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "SystemSecurityCategoryPage.IsShowDataOptions, SystemSecurityCategoryPage.IsShowTi"& _ 
                "llOptions, SystemSecurityCategoryPage.IsSystemPage, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      System"& _ 
                "SecurityCategoryPage.ControlLevelPermission, SystemSecurityCategoryPage.NotShowI"& _ 
                "nPermission, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemSecurityCategoryPage.SystemSecurityCategoryId,"& _ 
                " SystemSecurityCategoryPage_1.Folder AS ParentFolder, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "      SystemSecurityCategoryPage_1.SystemCategoryPage AS ParentSystemCategoryPag"& _ 
                "e, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemSecurityCategoryPage_1.SystemCategoryPageDescript"& _ 
                "ion AS ParentSystemCategoryPageDescription, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemSecuri"& _ 
                "tyCategoryPage_1.IsSiteMapPage AS ParentIsSiteMapPage, SystemSecurityCategoryPag"& _ 
                "e.SystemFeatureId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemSecurityCategoryPage.SystemSecurityCategoryPa"& _ 
                "geId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         SystemSecurityCategoryPage"& _ 
                " LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemSecurityCategoryPage AS Sys"& _ 
                "temSecurityCategoryPage_1 ON "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SystemSecurityCategoryPage.P"& _ 
                "arentSystemSecurityCateogoryPageId = SystemSecurityCategoryPage_1.SystemSecurityC"& _ 
                "ategoryPageId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (SystemSecurityCategoryPage.IsSiteMapPage = 1) OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (SystemSecurityCategoryPage.ControlLevelPermission ="& _ 
                " 1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY SystemSecurityCategoryPage.SequenceNumber"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT SystemSecurityCategoryPage_1.ControlLevelPermission, SystemSecurityCategory"& _ 
                "Page_1.Folder AS ParentFolder, SystemSecurityCategoryPage_1.IsAllowAdd, SystemSe"& _ 
                "curityCategoryPage_1.IsAllowDelete, SystemSecurityCategoryPage_1.IsAllowEdit, Sy"& _ 
                "stemSecurityCategoryPage_1.IsAllowList, SystemSecurityCategoryPage_1.IsCustomizea"& _ 
                "ble, SystemSecurityCategoryPage_1.IsShowDataOptions, SystemSecurityCategoryPage_1"& _ 
                ".IsShowTillOptions, SystemSecurityCategoryPage_1.IsSiteMapPage AS ParentIsSiteMap"& _ 
                "Page, SystemSecurityCategoryPage_1.IsSystemPage, SystemSecurityCategoryPage_1.Not"& _ 
                "ShowInPermission, SystemSecurityCategoryPage_1.ParentSystemSecurityCateogoryPageI"& _ 
                "d, SystemSecurityCategoryPage_1.SequenceNumber, SystemSecurityCategoryPage_1.Syst"& _ 
                "emCategoryPage AS ParentSystemCategoryPage, SystemSecurityCategoryPage_1.SystemCa"& _ 
                "tegoryPageDescription AS ParentSystemCategoryPageDescription, SystemSecurityCateg"& _ 
                "oryPage_1.SystemFeatureId, SystemSecurityCategoryPage_1.SystemSecurityCategoryId,"& _ 
                " SystemSecurityCategoryPage_1.SystemSecurityCategoryPageId, SystemSecurityCategor"& _ 
                "yPage.Folder, SystemSecurityCategoryPage.IsSiteMapPage, SystemSecurityCategoryPag"& _ 
                "e.SystemCategoryPage, SystemSecurityCategoryPage.SystemCategoryPageDescription FR"& _ 
                "OM SystemSecurityCategoryPage LEFT OUTER JOIN SystemSecurityCategoryPage AS System"& _ 
                "SecurityCategoryPage_1 ON SystemSecurityCategoryPage.SystemSecurityCategoryPageId"& _ 
                " = SystemSecurityCategoryPage_1.SystemSecurityCategoryPageId WHERE (SystemSecurit"& _ 
                "yCategoryPage.SystemSecurityCategoryPageId = @SystemSecurityCategoryPageId)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SystemSecurityCategoryPageId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Expr15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AccountPageSecuritySiteMap.SystemSecurityCategoryPageDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As AccountPageSecuritySiteMap.SystemSecurityCategoryPageDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AccountPageSecuritySiteMap.SystemSecurityCategoryPageDataTable = New AccountPageSecuritySiteMap.SystemSecurityCategoryPageDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBySystemSecurityCategoryPageId(ByVal SystemSecurityCategoryPageId As Integer) As AccountPageSecuritySiteMap.SystemSecurityCategoryPageDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(SystemSecurityCategoryPageId,Integer)
            Dim dataTable As AccountPageSecuritySiteMap.SystemSecurityCategoryPageDataTable = New AccountPageSecuritySiteMap.SystemSecurityCategoryPageDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
