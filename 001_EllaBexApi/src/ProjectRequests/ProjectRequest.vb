' A request to create a project, held as public fields rather than properties. The DataType
' attributes only hint at how the dates and long texts are shown or edited.
Imports System.ComponentModel.DataAnnotations

Namespace ProjectRequests
Public Class ProjectRequest
    Public Name As String
    <DataType(DataType.Date)>
    Public StartDate As Date
    <DataType(DataType.Date)>
    Public EndDate As Date
    Public AccountID As Integer
    Public TypeID As Integer
    Public ServiceID As Integer
    Public PriorityID As Integer
    Public SponsorUID As Guid?
    <DataType(DataType.MultilineText)>
    Public Description As String
    <DataType(DataType.MultilineText)>
    Public Requirements As String
End Class
End Namespace
