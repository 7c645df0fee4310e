Imports System.ComponentModel

Namespace KnowledgeBase

  ''' <summary>
  ''' Knowledge Base Article Status
  ''' </summary>
  Public Enum ArticleStatus
    None = 0

    ''' <summary>
    ''' Description gives the display label; other members have only their name.
    ''' </summary>
    <Description("Not Submitted")>
    NotSubmitted = 1

    Submitted = 2

    Approved = 3

    Rejected = 4

    Archived = 5
  End Enum

End Namespace
