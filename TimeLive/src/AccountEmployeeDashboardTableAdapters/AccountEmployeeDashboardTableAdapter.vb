Option Explicit On

Namespace AccountEmployeeDashboardTableAdapters
    Partial Class AccountEmployeeDashboardTableAdapter

    End Class
End Namespace
