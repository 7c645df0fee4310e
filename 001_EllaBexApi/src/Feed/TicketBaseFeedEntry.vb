' Abstract feed entry base that adds a privacy flag for ticket entries.
Namespace Feed
Public MustInherit Class TicketBaseFeedEntry
    Inherits FeedEntry

    Public Property IsPrivate As Boolean
End Class
End Namespace
