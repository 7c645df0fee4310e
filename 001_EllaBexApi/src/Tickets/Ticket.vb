Imports EllaBex.Api.CustomAttributes

Namespace Tickets
    ''' <summary>
    ''' A ticket as the Web API creates and returns it. ID and Uri are assigned by the server.
    ''' </summary>
    Public Class Ticket
        Public Property ID As Integer
        Public Property Uri As String
        Public Property AppID As Integer
        Public Property Title As String
        Public Property Description As String
        Public Property TypeID As Integer
        Public Property TypeName As String
        Public Property StatusID As Integer
        Public Property AccountID As Integer
        Public Property AccountName As String
        Public Property RequestorUid As Guid
        Public Property RequestorName As String
        Public Property RequestorFirstName As String
        Public Property RequestorLastName As String
        Public Property RequestorEmail As String
        Public Property RequestorPhone As String
        Public Property CreatedFullName As String
        Public Property Attributes As List(Of CustomAttribute)
    End Class
End Namespace
