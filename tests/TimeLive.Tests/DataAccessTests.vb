Imports ReportFilterTableAdapters
Imports TimeLiveDataSetTableAdapters

''' <summary>
''' The data-access job: a typed DataSet and its TableAdapter over the database.
''' </summary>
Public Class DataAccessTests
    <Fact>
    Public Sub ARowIsInsertedReadBackTypedUpdatedAndDeleted()
        Dim employeeId As Integer
        Dim accountId = NewAccount(employeeId)
        Dim adapter As New AccountLocationTableAdapter()
        Dim createdOn = New Date(2024, 3, 5, 14, 30, 0)
        Assert.Equal(1, adapter.Insert(accountId, "Head office", createdOn, employeeId, createdOn, employeeId, False))

        Dim row = adapter.GetDataByAccountId(accountId).Single()
        Assert.Equal("Head office", row.AccountLocation)
        Assert.Equal(createdOn, row.CreatedOn)
        Assert.False(row.IsDisabled)

        row.AccountLocation = "Branch"
        row.IsDisabled = True
        Assert.Equal(1, adapter.Update(row))
        Dim updated = adapter.GetDataByAccountLocationId(row.AccountLocationId).Single()
        Assert.Equal("Branch", updated.AccountLocation)
        Assert.True(updated.IsDisabled)

        Assert.Equal(1, adapter.Delete(row.AccountLocationId))
        Assert.Empty(adapter.GetDataByAccountId(accountId))
    End Sub

    <Fact>
    Public Sub AnAccountsCommandsChangeOnlyItsOwnRows()
        Dim employeeId As Integer, otherEmployeeId As Integer
        Dim accountId = NewAccount(employeeId)
        Dim otherAccountId = NewAccount(otherEmployeeId)
        Dim started = Insert("AccountStatus", "AccountId", accountId, "Status", "Started", "MasterAccountStatusId", 1)
        Dim otherStarted = Insert("AccountStatus", "AccountId", otherAccountId, "Status", "Started", "MasterAccountStatusId", 1)
        Assert.Equal(1, New AccountStatusTableAdapter().UpdateAccountStatus(accountId))
        Assert.Equal(2, CInt(Rows.Scalar("SELECT MasterAccountStatusId FROM AccountStatus WHERE AccountStatusId = @p0", started)))
        Assert.Equal(1, CInt(Rows.Scalar("SELECT MasterAccountStatusId FROM AccountStatus WHERE AccountStatusId = @p0", otherStarted)))

        ' The default tax codes of expense types are added once; a second run finds nothing missing.
        Dim zone = Insert("AccountTaxZone", "AccountId", accountId, "AccountTaxZone", "Zone")
        Dim taxCode = Insert("AccountTaxCode", "AccountId", accountId, "TaxCode", "VAT", "Formula", "10", "AccountTaxZoneId", zone)
        Insert("AccountExpenseType", "AccountId", accountId, "ExpenseType", "Travel", "AccountTaxCodeId", taxCode)
        Dim taxCodes As New AccountExpenseTypeTaxCodeTableAdapter()
        Assert.Equal(1, taxCodes.InsertDefaultForOldVersion(accountId, employeeId, Date.Today))
        Assert.Equal(0, taxCodes.InsertDefaultForOldVersion(accountId, employeeId, Date.Today))
        Assert.Single(taxCodes.GetDataByAccountId(accountId))
    End Sub

    <Fact>
    Public Sub TheReportListJoinsSystemAndOwnReportsColumnByColumn()
        Dim employeeId As Integer
        Dim accountId = NewAccount(employeeId)
        Dim own = Guid.NewGuid()
        Rows.Execute("INSERT INTO AccountReport (AccountReportId, ReportName, AccountId, SystemReportId) VALUES (@p0, 'Own hours', @p1, @p0)", own, accountId)
        Dim report = New vueAccountReportTableAdapter().GetDataByAccountIdUnionAll(accountId).Single(Function(r) r.AccountReportId = own)
        Assert.Equal({"Own hours", CStr(accountId)}, {report.ReportName, CStr(report("AccountId"))})
    End Sub
End Class
