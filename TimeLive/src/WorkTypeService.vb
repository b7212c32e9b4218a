' Carries a work type's numeric id and its text as plain public fields.
Imports Microsoft.VisualBasic

Public Class WorkTypeService
    Public AccountWorkTypeId As Int32
    ''' <summary>
    ''' Starts as an empty string rather than Nothing.
    ''' </summary>
    Public AccountWorkType As String = ""
End Class
