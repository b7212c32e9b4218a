''' <summary>
''' The signed-in user's culture, which the sign-in page keeps in the session (vueAccountEmployee.CultureInfoName,
''' the account's preference).
''' </summary>
Public Class LocaleUtilitiesBLL
    ''' <summary>
    ''' Formats the page's dates and numbers, and picks its resources, in the user's culture. Without one (nobody
    ''' signed in, or none set for the account) the page keeps the server's culture.
    ''' </summary>
    Public Shared Sub SetPageCultureSetting(ByVal page As Page)
        Dim cultureName As String = HttpContext.Current.Session("CultureInfoName")
        If Not String.IsNullOrEmpty(cultureName) Then
            page.Culture = cultureName
            page.UICulture = cultureName
        End If
    End Sub
End Class
