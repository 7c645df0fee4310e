' Broad classes that a status falls into.
Namespace Statuses

  ''' <summary>
  ''' Status classifications
  ''' </summary>
  Public Enum StatusClass
    None = 0
    ''' <summary>
    ''' Brackets escape the New keyword so it can be a member name.
    ''' </summary>
    [New] = 1
    InProcess = 2
    Completed = 3
    Cancelled = 4
    OnHold = 5
    Requested = 6
  End Enum

End Namespace
