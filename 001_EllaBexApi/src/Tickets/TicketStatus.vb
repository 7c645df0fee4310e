' Describes a ticket status belonging to an application, with display order, status class, and
' active and default flags. ID and Order start at zero, Description starts empty and StatusClass
' starts at None.
Imports System.ComponentModel.DataAnnotations
Imports EllaBex.Api.Statuses

Namespace Tickets

    ''' <summary>
    ''' CyviMex ticket status.
    ''' </summary>
    Public Class TicketStatus

        Public Property ID As Integer = 0
        Public Property AppID As Integer

        Public Property AppName As String

        Public Property Name As String

        <DataTypeAttribute(DataType.MultilineText)> _
        Public Property Description As String = String.Empty

        Public Property [Order] As Double = 0
        Public Property StatusClass As StatusClass = StatusClass.None
        Public Property IsActive As Boolean

        Public Property IsDefault() As Boolean

    End Class
End Namespace
