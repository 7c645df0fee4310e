Namespace Tickets

    ''' <summary>
    ''' Default ticket class types. The value of each of these
    ''' items bannot be changed. When create custom classifications,
    ''' values must be between 105-199
    ''' </summary>
    Public Enum TicketClass
        ''' <summary>
        ''' Ticket = 9 is the same code as AttachmentType.Ticket and FeedItemType.Ticket.
        ''' </summary>
        Ticket = 9
        Incident = 32
        Problem = 33
        Change = 34
        Release = 35
        TicketTemplate = 36
        ServiceRequest = 46
    End Enum
End Namespace
