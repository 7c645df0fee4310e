''' <summary>
''' Edit modes for resource allocations are numbered from 1, so a default value of 0 names no
''' member.
''' </summary>
Public Enum ResourceAllocationEditMode
  AllowRequest = 1
  AllowDirectEdit = 2
  DoNotAllowEdit = 3
End Enum
