' Health ratings for a project: none, green, yellow, red or on hold.
Namespace Projects
  Public Enum HealthChoice
    None = 0
    Green = 1
    Yellow = 2
    Red = 3
    OnHold = 4
  End Enum
End Namespace
