' Batch of tickets to convert, keyed by a string application ID.
Namespace Plans
Public NotInheritable Class TicketToTaskConversion
    Public Property AppID As String
    Public Property Tickets As List(Of TicketInfoForTask)
End Class

End Namespace
