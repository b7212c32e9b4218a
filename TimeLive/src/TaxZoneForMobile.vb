''' <summary>
''' Holds one tax zone's integer identifier and text as plain public fields.
''' </summary>
Public Class TaxZoneForMobile
    Public TaxZoneId As Integer
    Public TaxZone As String
End Class
