' Describes a ticket source as a plain record; Description starts empty, while Name stays Nothing
' until assigned.
Imports System.ComponentModel.DataAnnotations

Namespace Tickets
    ''' <summary>
    ''' CyviMex ticket source.
    ''' </summary>
    Public Class TicketSource

        Public Property ID As Integer = 0
        Public Property Name As String
        <DataTypeAttribute(DataType.MultilineText)>
        Public Property Description As String = String.Empty
        Public Property IsActive As Boolean
    End Class
End Namespace
