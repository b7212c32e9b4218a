''' <summary>
''' Plain data holder: five public string fields, all initialized, with no methods.
''' </summary>
Public Class Task
    Public TaskName As String = ""
    Public Code As String = ""
    Public ItemParent As String = ""
    Public JobParent As String = ""
    Public JobItemParent As String = ""

End Class
