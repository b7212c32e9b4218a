''' <summary>
''' The typed DataSets of expenses and invoices, read through their adapters from expense rows that each test
''' inserts: two entries of one expense sheet, a taxi on 2 May and a hotel on 3 May 2024, in pounds.
''' </summary>
Public Class ExpenseDataSetTests
    Private Class Expenses
        Public AccountId, EmployeeId, ClientId, ProjectId, ExpenseId, CurrencyId, Taxi, Hotel As Integer
        Public SheetId As Guid = Guid.NewGuid()
    End Class

    Private Shared Function NewExpenses() As Expenses
        Dim x As New Expenses()
        x.AccountId = NewAccount(x.EmployeeId)
        x.ClientId = Insert("AccountParty", "AccountId", x.AccountId, "PartyName", "Acme", "PartyTypeId", 1)
        x.ProjectId = NewProject(x.AccountId, x.EmployeeId, "Alpha", "AccountClientId", x.ClientId)
        Dim typeId = Insert("AccountExpenseType", "AccountId", x.AccountId, "ExpenseType", "Travel")
        x.ExpenseId = Insert("AccountExpense", "AccountId", x.AccountId, "AccountExpenseName", "Taxi", "AccountExpenseTypeId", typeId)
        x.CurrencyId = Insert("AccountCurrency", "AccountId", x.AccountId, "SystemCurrencyId", 3)
        Insert("AccountEmployeeExpenseSheet", "AccountEmployeeExpenseSheetId", x.SheetId, "AccountId", x.AccountId, "AccountEmployeeId", x.EmployeeId,
               "Description", "May trip", "ExpenseSheetDate", New Date(2024, 5, 1), "Submitted", True, "SubmittedDate", New Date(2024, 5, 6))
        x.Taxi = NewEntry(x, New Date(2024, 5, 2), 12.5)
        x.Hotel = NewEntry(x, New Date(2024, 5, 3), 80)
        Return x
    End Function

    Private Shared Function NewEntry(x As Expenses, day As Date, amount As Double) As Integer
        Return Insert("AccountExpenseEntry", "AccountExpenseEntryDate", day, "AccountId", x.AccountId, "AccountEmployeeId", x.EmployeeId, "AccountProjectId", x.ProjectId,
                      "AccountExpenseId", x.ExpenseId, "Amount", amount, "Description", "Entry " & amount, "AccountCurrencyId", x.CurrencyId, "ExchangeRate", 1.25,
                      "IsBillable", True, "Submitted", True, "AccountEmployeeExpenseSheetId", x.SheetId, "CreatedByEmployeeId", x.EmployeeId, "ModifiedByEmployeeId", x.EmployeeId)
    End Function

    ''' <summary>TimeLiveDataSet.2.vb: the rows of the job that e-mails approvers about submitted expense sheets.</summary>
    <Fact>
    Public Sub PendingExpenseSheetsReachTheirApproverWithThePreferences()
        Dim x = NewExpenses()
        Dim managerId = NewEmployee(x.AccountId, "Max", "Manager")
        Scalar("UPDATE AccountEmployee SET EmployeeManagerId = @p0 WHERE AccountEmployeeId = @p1", managerId, x.EmployeeId)
        Dim approvalTypeId = Insert("AccountApprovalType", "AccountId", x.AccountId, "ApprovalTypeName", "Manager")
        Insert("AccountApprovalPath", "AccountId", x.AccountId, "AccountApprovalTypeId", approvalTypeId, "SystemApproverTypeId", 5, "ApprovalPathSequence", 1)
        Scalar("UPDATE AccountProject SET ExpenseApprovalTypeId = @p0 WHERE AccountProjectId = @p1", approvalTypeId, x.ProjectId)
        Insert("AccountPreferences", "AccountId", x.AccountId, "CultureInfoName", "en-GB", "AccountBaseCurrencyId", x.CurrencyId, "ScheduledEmailSendTime", New Date(1900, 1, 1, 8, 0, 0))
        Insert("AccountEMailNotificationPreference", "AccountId", x.AccountId, "SystemEMailNotificationId", 2, "Monday", True, "Friday", True)
        Dim adapter As New TimeLiveDataSetTableAdapters.vueAccountExpenseEntryApprovalPendingEmailWithPreferenceTableAdapter()

        Dim rows = adapter.GetDataByApproverEmployeeId(managerId)
        Assert.Equal(2, rows.Count)
        Dim row = rows(0)
        Assert.Equal("Ann Admin", row.EmployeeName)
        Assert.Equal("max@example.com", row.ApproverEmailAddress)
        Assert.Equal("May trip", row.Description)
        Assert.Equal(92.5, row.Amount)
        Assert.Equal("GBP", row.BaseCurrencyCode)
        Assert.Equal("en-GB", row.CultureInfoName)
        Assert.Equal(New TimeSpan(8, 0, 0), row.ScheduledEmailSendTime.TimeOfDay)
        Assert.True(row.IsLastScheduledEmailSentTimeNull())
        Assert.True(row.Monday And row.Friday And Not row.Tuesday)
        Assert.Equal(New Date(2024, 5, 6), row.SubmittedDate)
        Assert.Empty(adapter.GetDataByApproverEmployeeId(x.EmployeeId))

        ' An entry whose e-mail is sent drops out of the next mailing.
        Scalar("UPDATE AccountExpenseEntry SET IsEmailSend = 1 WHERE AccountExpenseEntryId = @p0", x.Taxi)
        Assert.Single(adapter.GetDataByApproverEmployeeIdAndIsEmailSend(managerId))
    End Sub

    ''' <summary>AccountExpenseEntryforBilling.vb: a project's entries of a billing cycle, then marked billed.</summary>
    <Fact>
    Public Sub EntriesOfABillingCycleAreReadAndMarkedBilled()
        Dim x = NewExpenses()
        Dim adapter As New AccountExpenseEntryforBillingTableAdapters.AccountExpenseEntryTableAdapter()

        Dim row = adapter.GetDataByAccountProjectId(x.ProjectId, New Date(2024, 5, 1), New Date(2024, 5, 2)).Single()
        Assert.Equal(x.Taxi, row.AccountExpenseEntryId)
        Assert.Equal(12.5, row.Amount)
        Assert.Equal(1.25, row.ExchangeRate)
        Assert.True(row.IsBillable)
        Assert.False(row.Billed)
        Assert.True(row.IsAccountTimeExpenseBillingExpenseIdNull())
        Assert.Equal(2, adapter.GetDataByAccountProjectIdandAccountExpenseId(x.ProjectId, x.ExpenseId, New Date(2024, 5, 1), New Date(2024, 5, 31)).Count)

        Dim billingExpenseId = Guid.NewGuid()
        row.Billed = True
        row.AccountTimeExpenseBillingExpenseId = billingExpenseId
        Assert.Equal(1, adapter.Update(row))
        Dim billed = adapter.GetDataByAccountExpenseEntryId(x.Taxi).Single()
        Assert.True(billed.Billed)
        Assert.Equal(billingExpenseId, billed.AccountTimeExpenseBillingExpenseId)
    End Sub

    ''' <summary>AccountExpenseEntryTableAdapter: one employee's entries of a date are rejected and unsubmitted, no one else's.</summary>
    <Fact>
    Public Sub AnEmployeesEntriesOfADateAreMarkedAndNoOneElses()
        Dim x = NewExpenses(), other = NewExpenses()
        Dim adapter As New TimeLiveDataSetTableAdapters.AccountExpenseEntryTableAdapter()
        Assert.Equal(1, adapter.UpdateRejected(True, New Date(2024, 5, 2), x.EmployeeId))
        Assert.Equal(1, adapter.UpdateSubmitted(False, New Date(2024, 5, 2), x.EmployeeId))
        Dim entries = adapter.GetDataByAccountEmployeeExpenseSheetId(x.SheetId).OrderBy(Function(r) r.AccountExpenseEntryDate).ToList()
        Assert.Equal({True, False}, entries.Select(Function(r) r.Rejected))
        Assert.Equal({False, True}, entries.Select(Function(r) r.Submitted))
        Assert.True(adapter.GetDataByAccountEmployeeExpenseSheetId(other.SheetId).All(Function(r) Not r.Rejected And r.Submitted))
    End Sub

    ''' <summary>dsExpenseByClient.vb: the expenses-by-client report's table, filled from vueAccountExpenseEntry.</summary>
    <Fact>
    Public Sub TheExpensesByClientReportReadsNamesAndAmounts()
        Dim x = NewExpenses()
        Dim report As New dsExpenseByClient()
        Using adapter As New SqlDataAdapter("SELECT EmployeeName, AccountExpenseName, ProjectName, PartyName, AccountCurrencyId, ExchangeRate, CurrencyCode, Amount, " &
                                            "ExpenseType FROM vueAccountExpenseEntry WHERE AccountId = @AccountId ORDER BY Amount",
                                            ConfigurationManager.ConnectionStrings("LiveConnectionString").ConnectionString)
            adapter.SelectCommand.Parameters.AddWithValue("@AccountId", x.AccountId)
            adapter.Fill(report.vueAccountExpenseEntry)
        End Using

        Assert.Equal({12.5, 80.0}, report.vueAccountExpenseEntry.Select(Function(r) r.Amount))
        Dim row = report.vueAccountExpenseEntry(0)
        Assert.Equal({"Ann Admin", "Taxi", "Alpha", "Acme", "GBP", "Travel"}, {row.EmployeeName, row.AccountExpenseName, row.ProjectName, row.PartyName, row.CurrencyCode, row.ExpenseType})
        Assert.Equal(x.CurrencyId, row.AccountCurrencyId)
        Assert.Equal(1.25, row.ExchangeRate)
    End Sub

    ''' <summary>AccountTimeExpenseBilling.vb: an invoice's expense lines per client and its timesheet lines.</summary>
    <Fact>
    Public Sub AnInvoiceListsItsExpenseAndTimesheetLines()
        Dim x = NewExpenses()
        Dim billingId = Guid.NewGuid()
        Insert("AccountTimeExpenseBilling", "AccountTimeExpenseBillingId", billingId, "AccountId", x.AccountId, "AccountClientId", x.ClientId, "InvoiceNumber", "1001")
        For Each entry In {x.Taxi, x.Hotel}
            Dim lineId = Guid.NewGuid()
            Insert("AccountTimeExpenseBillingExpense", "AccountTimeExpenseBillingExpenseId", lineId, "AccountTimeExpenseBillingId", billingId, "AccountId", x.AccountId,
                   "AccountProjectId", x.ProjectId, "AccountExpenseId", x.ExpenseId, "AccountExpenseEntryId", entry, "BilledExpenseAmount", 100.0, "ActualExpenseAmount", 92.5)
            Scalar("UPDATE AccountExpenseEntry SET Billed = 1, AccountTimeExpenseBillingExpenseId = @p0 WHERE AccountExpenseEntryId = @p1", lineId, entry)
        Next
        Dim expenses = New AccountTimeExpenseBillingTableAdapters.vueAccountTimeExpenseBillingExpenseTableAdapter().
            GetDataByAccountClientId(x.ClientId, New Date(2024, 5, 1), New Date(2024, 5, 31), 0, "-1").OrderBy(Function(r) r.Amount).ToList()

        Assert.Equal({12.5, 80.0}, expenses.Select(Function(r) r.Amount))
        Assert.True(expenses.All(Function(r) r.Billed And r.IsBillable And r.AccountTimeExpenseBillingId = billingId))
        Assert.Equal({"Alpha", "Taxi", "Travel"}, {expenses(0).ProjectName, expenses(0).AccountExpenseName, expenses(0).ExpenseType})
        Assert.Equal(100.0, expenses(0).BilledExpenseAmount)
        Assert.Equal(92.5, expenses(0).ActualExpenseAmount)

        Dim timesheets As New AccountTimeExpenseBillingTableAdapters.AccountTimeExpenseBillingTimesheetTableAdapter()
        timesheets.Insert(Guid.NewGuid(), billingId, x.AccountId, x.ProjectId, "Design", 50, 60, 3, 2.5, 150, Nothing, Nothing, Nothing, Nothing,
                          Nothing, x.EmployeeId, Nothing, x.EmployeeId, Nothing, Nothing)
        Dim line = timesheets.GetDataByAccountTimeExpenseBillingId(billingId).Single()
        Assert.Equal({60.0, 3, 2.5, 150}, {line.BillingRate, line.ActualHours, line.BillHours, line.TotalAmount})
        Assert.True(line.IsAccountEmployeeTimeEntryIdNull())
        Assert.Equal(1, timesheets.DeleteQuery(billingId))
        Assert.Empty(timesheets.GetDataByAccountTimeExpenseBillingId(billingId))
    End Sub
End Class
