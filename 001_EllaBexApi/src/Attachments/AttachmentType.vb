' Numbers the kinds of object an attachment can belong to, using fixed values that are not
' sequential.
Namespace Attachments
  ''' <summary>
  ''' Object Attachment Types
  ''' </summary>
  Public Enum AttachmentType
    None = 0
    Project = 1
    Issue = 3
    Announcement = 7
    Ticket = 9
    Opportunity = 11
    Forums = 13
    Account = 14
    KnowledgeBase = 26
    Asset = 27
    Contract = 29
  End Enum
End Namespace
