' This is a Flags enum, so Response Or Resolution gives 3 and selects both kinds of unmet
' constraint.
Namespace Tickets
  <Flags()>
  Public Enum UnmetConstraintSearchType
    None = 0
    Response = 1
    Resolution = 2
  End Enum
End Namespace
