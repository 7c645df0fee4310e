Namespace Feed
''' <summary>
''' Adds an optional status change on top of the private flag.
''' </summary>
Public Class TicketFeedEntry
    Inherits TicketBaseFeedEntry

    ''' <summary>
    ''' The new status ID of the ticket if the status changed.
    ''' </summary>
    Public Property NewStatusID As Integer?
End Class
End Namespace
