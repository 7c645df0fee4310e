Namespace Feed

  ''' <summary>
  ''' Enumeration values for feed item types
  ''' </summary>
  Public Enum FeedItemType
    None = 0
    Project = 1
    ''' <summary>
    ''' Project and ProjectRequest share 1, TicketTask and MaintenanceActivity 25; stored values
    ''' cannot tell them apart.
    ''' </summary>
    ProjectRequest = 1
    Task = 2
    Issue = 3
    Link = 4
    Contact = 6
    Announcement = 7
    Ticket = 9
    File = 15
    UserStatus = 24
    TicketTask = 25
    MaintenanceActivity = 25
    Asset = 27
  End Enum
End Namespace
