Namespace ASP
    ''' <summary>
    ''' The application class that the page designers name. At run time ASP.NET builds its own
    ''' ASP.global_asax from Global.asax, which inherits TimeLive.Global as this class does.
    ''' </summary>
    Public Class global_asax
        Inherits Global.TimeLive.Global
    End Class
End Namespace
