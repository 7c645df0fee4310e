' A two-dimensional point stored as X and Y doubles.
Namespace WorkflowEngine
Public Class Position
    Public Property X As Double
    Public Property Y As Double
End Class
End Namespace
