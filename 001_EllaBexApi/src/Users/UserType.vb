Namespace Users
  ''' <summary>
  ''' User types
  ''' </summary>
  Public Enum UserType
    ''' <summary>
    ''' No zero member; a default UserType of 0 names no type.
    ''' </summary>
    User = 1
    Customer = 2
  End Enum
End Namespace
