' Walks one AccountLocation row through the typed adapter's insert, select, update and delete,
' checking each affected-row count and the typed values read back.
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
        ' The same time is passed as the created and modified stamp, and the administrator as both
        ' creator and modifier.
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
        ' After the delete, the account has no location left.
        Assert.Empty(adapter.GetDataByAccountId(accountId))
    End Sub
End Class
