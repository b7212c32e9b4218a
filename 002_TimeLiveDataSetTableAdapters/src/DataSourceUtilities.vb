''' <summary>
''' For the ObjectDataSources of the screens. ASP.NET passes an empty text of a template field to the data
''' source as Nothing (ConvertEmptyStringToNull); Mono's System.Web passes "" on, which no Nullable parameter
''' of an adapter takes. The screens' Inserting and Updating handlers call this first.
''' </summary>
Public Class DataSourceUtilities
    Public Shared Sub SetEmptyTextToNothing(ByVal Values As IOrderedDictionary)
        For Each Name As Object In New ArrayList(Values.Keys)
            If "".Equals(Values(Name)) Then Values(Name) = Nothing
        Next
    End Sub
End Class
