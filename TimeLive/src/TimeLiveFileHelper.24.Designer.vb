Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class TimeLiveFileHelper
    Inherits Global.System.Data.DataSet

    Partial Public Class AccountProjectEmployeeImportRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFullNameNull()
            Me(Me.tableAccountProjectEmployeeImport.FullNameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AccountProjectRoleExportRow
        Inherits Global.System.Data.DataRow

        Private tableAccountProjectRoleExport As AccountProjectRoleExportDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccountProjectRoleExport = CType(Me.Table, AccountProjectRoleExportDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Role() As String
            Get
                Return CType(Me(Me.tableAccountProjectRoleExport.RoleColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountProjectRoleExport.RoleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ProjectName() As String
            Get
                Return CType(Me(Me.tableAccountProjectRoleExport.ProjectNameColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountProjectRoleExport.ProjectNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FullName() As String
            Get
                Try
                    Return CType(Me(Me.tableAccountProjectRoleExport.FullNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'AccountProjectRoleExport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountProjectRoleExport.FullNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property EMailAddress() As String
            Get
                Return CType(Me(Me.tableAccountProjectRoleExport.EMailAddressColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountProjectRoleExport.EMailAddressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BillingType() As String
            Get
                Return CType(Me(Me.tableAccountProjectRoleExport.BillingTypeColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountProjectRoleExport.BillingTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BillingRate() As Decimal
            Get
                Return CType(Me(Me.tableAccountProjectRoleExport.BillingRateColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAccountProjectRoleExport.BillingRateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NumberOfResources() As Integer
            Get
                Return CType(Me(Me.tableAccountProjectRoleExport.NumberOfResourcesColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAccountProjectRoleExport.NumberOfResourcesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFullNameNull() As Boolean
            Return Me.IsNull(Me.tableAccountProjectRoleExport.FullNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFullNameNull()
            Me(Me.tableAccountProjectRoleExport.FullNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AccountProjectRoleImportRow
        Inherits Global.System.Data.DataRow

        Private tableAccountProjectRoleImport As AccountProjectRoleImportDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccountProjectRoleImport = CType(Me.Table, AccountProjectRoleImportDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Role() As String
            Get
                Return CType(Me(Me.tableAccountProjectRoleImport.RoleColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountProjectRoleImport.RoleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ProjectName() As String
            Get
                Return CType(Me(Me.tableAccountProjectRoleImport.ProjectNameColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountProjectRoleImport.ProjectNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FullName() As String
            Get
                Try
                    Return CType(Me(Me.tableAccountProjectRoleImport.FullNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'AccountProjectRoleImport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountProjectRoleImport.FullNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property EMailAddress() As String
            Get
                Return CType(Me(Me.tableAccountProjectRoleImport.EMailAddressColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountProjectRoleImport.EMailAddressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BillingType() As String
            Get
                Return CType(Me(Me.tableAccountProjectRoleImport.BillingTypeColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountProjectRoleImport.BillingTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BillingRate() As Decimal
            Get
                Return CType(Me(Me.tableAccountProjectRoleImport.BillingRateColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAccountProjectRoleImport.BillingRateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NumberOfResources() As Integer
            Get
                Return CType(Me(Me.tableAccountProjectRoleImport.NumberOfResourcesColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAccountProjectRoleImport.NumberOfResourcesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFullNameNull() As Boolean
            Return Me.IsNull(Me.tableAccountProjectRoleImport.FullNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFullNameNull()
            Me(Me.tableAccountProjectRoleImport.FullNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AccountPartyExportQBRow
        Inherits Global.System.Data.DataRow

        Private tableAccountPartyExportQB As AccountPartyExportQBDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccountPartyExportQB = CType(Me.Table, AccountPartyExportQBDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property __CUST() As String
            Get
                Try
                    Return CType(Me(Me.tableAccountPartyExportQB.__CUSTColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '!CUST' in table 'AccountPartyExportQB' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountPartyExportQB.__CUSTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NAME() As String
            Get
                Return CType(Me(Me.tableAccountPartyExportQB.NAMEColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountPartyExportQB.NAMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property REFNUM() As Integer
            Get
                Return CType(Me(Me.tableAccountPartyExportQB.REFNUMColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAccountPartyExportQB.REFNUMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property COMPANYNAME() As String
            Get
                Return CType(Me(Me.tableAccountPartyExportQB.COMPANYNAMEColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountPartyExportQB.COMPANYNAMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property EMAIL() As String
            Get
                Try
                    Return CType(Me(Me.tableAccountPartyExportQB.EMAILColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMAIL' in table 'AccountPartyExportQB' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountPartyExportQB.EMAILColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BADDR1() As String
            Get
                Try
                    Return CType(Me(Me.tableAccountPartyExportQB.BADDR1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BADDR1' in table 'AccountPartyExportQB' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountPartyExportQB.BADDR1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BADDR2() As String
            Get
                Try
                    Return CType(Me(Me.tableAccountPartyExportQB.BADDR2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BADDR2' in table 'AccountPartyExportQB' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountPartyExportQB.BADDR2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PHONE1() As String
            Get
                Try
                    Return CType(Me(Me.tableAccountPartyExportQB.PHONE1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHONE1' in table 'AccountPartyExportQB' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountPartyExportQB.PHONE1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PHONE2() As String
            Get
                Try
                    Return CType(Me(Me.tableAccountPartyExportQB.PHONE2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHONE2' in table 'AccountPartyExportQB' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountPartyExportQB.PHONE2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FAXNUM() As String
            Get
                Try
                    Return CType(Me(Me.tableAccountPartyExportQB.FAXNUMColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAXNUM' in table 'AccountPartyExportQB' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountPartyExportQB.FAXNUMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOTEPAD() As String
            Get
                Try
                    Return CType(Me(Me.tableAccountPartyExportQB.NOTEPADColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOTEPAD' in table 'AccountPartyExportQB' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountPartyExportQB.NOTEPADColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is__CUSTNull() As Boolean
            Return Me.IsNull(Me.tableAccountPartyExportQB.__CUSTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set__CUSTNull()
            Me(Me.tableAccountPartyExportQB.__CUSTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsEMAILNull() As Boolean
            Return Me.IsNull(Me.tableAccountPartyExportQB.EMAILColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetEMAILNull()
            Me(Me.tableAccountPartyExportQB.EMAILColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsBADDR1Null() As Boolean
            Return Me.IsNull(Me.tableAccountPartyExportQB.BADDR1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetBADDR1Null()
            Me(Me.tableAccountPartyExportQB.BADDR1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsBADDR2Null() As Boolean
            Return Me.IsNull(Me.tableAccountPartyExportQB.BADDR2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetBADDR2Null()
            Me(Me.tableAccountPartyExportQB.BADDR2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPHONE1Null() As Boolean
            Return Me.IsNull(Me.tableAccountPartyExportQB.PHONE1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPHONE1Null()
            Me(Me.tableAccountPartyExportQB.PHONE1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPHONE2Null() As Boolean
            Return Me.IsNull(Me.tableAccountPartyExportQB.PHONE2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPHONE2Null()
            Me(Me.tableAccountPartyExportQB.PHONE2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFAXNUMNull() As Boolean
            Return Me.IsNull(Me.tableAccountPartyExportQB.FAXNUMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFAXNUMNull()
            Me(Me.tableAccountPartyExportQB.FAXNUMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNOTEPADNull() As Boolean
            Return Me.IsNull(Me.tableAccountPartyExportQB.NOTEPADColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNOTEPADNull()
            Me(Me.tableAccountPartyExportQB.NOTEPADColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AccountEmployeeExportQBRow
        Inherits Global.System.Data.DataRow

        Private tableAccountEmployeeExportQB As AccountEmployeeExportQBDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccountEmployeeExportQB = CType(Me.Table, AccountEmployeeExportQBDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property __EMP() As String
            Get
                Try
                    Return CType(Me(Me.tableAccountEmployeeExportQB.__EMPColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '!EMP' in table 'AccountEmployeeExportQB' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountEmployeeExportQB.__EMPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NAME() As String
            Get
                Try
                    Return CType(Me(Me.tableAccountEmployeeExportQB.NAMEColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME' in table 'AccountEmployeeExportQB' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountEmployeeExportQB.NAMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FIRSTNAME() As String
            Get
                Return CType(Me(Me.tableAccountEmployeeExportQB.FIRSTNAMEColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountEmployeeExportQB.FIRSTNAMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property MIDINIT() As String
            Get
                Try
                    Return CType(Me(Me.tableAccountEmployeeExportQB.MIDINITColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MIDINIT' in table 'AccountEmployeeExportQB' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountEmployeeExportQB.MIDINITColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property LASTNAME() As String
            Get
                Return CType(Me(Me.tableAccountEmployeeExportQB.LASTNAMEColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountEmployeeExportQB.LASTNAMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property EMAIL() As String
            Get
                Return CType(Me(Me.tableAccountEmployeeExportQB.EMAILColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountEmployeeExportQB.EMAILColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOTEPAD() As String
            Get
                Try
                    Return CType(Me(Me.tableAccountEmployeeExportQB.NOTEPADColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOTEPAD' in table 'AccountEmployeeExportQB' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAccountEmployeeExportQB.NOTEPADColumn) = value
            End Set
        End Property
    End Class

End Class
