''' <summary>
''' Holds one expense entry type value in a single public string field, which stays Nothing until
''' assigned.
''' </summary>
Public Class ExpenseType
    Public ExpenseEntryType As String

End Class
