Namespace Feed
  ''' <summary>
  ''' Feed update types
  ''' </summary>
  Public Enum UpdateType
    ''' <summary>
    ''' None = 0 is what an unassigned UpdateType holds.
    ''' </summary>
    None = 0
    Comment = 1
    StatusChange = 2
    Edit = 3
    Created = 4
    MyWorkChange = 5
    Merge = 6
    MovedComment = 7
  End Enum
End Namespace
