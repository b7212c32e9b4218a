''' <summary>
''' For the ObjectDataSources of the screens, whose Inserting and Updating handlers call these on the values they
''' get (e.InputParameters): by then the data source has chosen its adapter method, and the values hold each of its
''' parameters. ASP.NET passes an empty text of a template field to the data source as Nothing
''' (ConvertEmptyStringToNull); Mono's System.Web passes "" on, which no Nullable parameter of an adapter takes.
''' </summary>
Public Class DataSourceUtilities
    ''' <summary>Turns the empty texts into Nothing: of the values named, or of all the values when none is named.</summary>
    Public Shared Sub SetEmptyTextToNothing(ByVal Values As IOrderedDictionary, ByVal ParamArray Names() As String)
        For Each Name As Object In If(Names.Length > 0, Names, New ArrayList(Values.Keys).ToArray())
            If "".Equals(Values(Name)) Then Values(Name) = Nothing
        Next
    End Sub

    ''' <summary>An added row: its CreatedOn and ModifiedOn are now, where the adapter method takes them.</summary>
    Public Shared Sub SetCreatedAndModifiedOn(ByVal Values As IOrderedDictionary)
        SetNow(Values, "CreatedOn", "ModifiedOn")
    End Sub

    ''' <summary>An edited row: its ModifiedOn is now, where the adapter method takes it.</summary>
    Public Shared Sub SetModifiedOn(ByVal Values As IOrderedDictionary)
        SetNow(Values, "ModifiedOn")
    End Sub

    Private Shared Sub SetNow(ByVal Values As IOrderedDictionary, ByVal ParamArray Names() As String)
        Dim Time As Date = Now
        For Each Name As String In Names
            If Values.Contains(Name) Then Values(Name) = Time
        Next
    End Sub
End Class
