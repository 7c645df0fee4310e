' Ticket details to turn into a task; the start and end dates are nullable, unlike the hours
' estimate.
Namespace Plans


Public NotInheritable Class TicketInfoForTask
    Public Property TicketID As Integer
    Public Property AppID As Integer
    Public Property Title As String
    Public Property Description As String
    Public Property EstimatedHours As Double
    Public Property StartDateUTC As Date?
    Public Property EndDateUTC As Date?
End Class

End Namespace
