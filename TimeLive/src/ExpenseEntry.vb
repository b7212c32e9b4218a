''' <summary>
''' Holds one expense record; its text fields start as empty strings rather than Nothing.
''' </summary>
Public Class ExpenseEntry
    Public EmployeeName As String = ""
    Public ClientWithProject As String = ""
    Public ExpenseEntryDate As Date
    Public Amount As Double
    Public ExpenseName As String = ""
    Public ExpenseType As String = ""
End Class
