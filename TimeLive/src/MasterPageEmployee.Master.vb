Partial Class MasterPageEmployee
    Inherits MasterPageEmployeeBase

End Class
