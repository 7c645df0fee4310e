Namespace Plans

  ''' <summary>
  ''' The types of link between tasks
  ''' </summary>
  Public Enum RelationshipType
    ''' <summary>
    ''' EndToStart is 0, so it is the default link.
    ''' </summary>
    EndToStart = 0
    EndToEnd = 1
    StartToEnd = 2
    StartToStart = 3
  End Enum
End Namespace
