''' <summary>
''' Carries username, password, token and account id fields as a SOAP header on ASP.NET web service
''' messages.
''' </summary>
Public Class SecuredWebServiceHeader
    Inherits System.Web.Services.Protocols.SoapHeader
    Public Username As String
    Public Password As String
    Public AuthenticatedToken As String
    Public AccountId As Integer
End Class
