' Components a service catalog request can include; each value equals the FeedItemType member of
' the same name.
Namespace ServiceCatalog
  Public Enum RequestComponent
    None = 0
    Project = 1
    Link = 4
    Ticket = 9
  End Enum
End Namespace
