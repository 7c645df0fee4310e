' Links a predecessor task to a dependent one, with a lag and a relationship type.
Namespace Plans

Public Class TaskRelationship

    Public Property PredTaskID As Integer

    Public Property DepTaskID As Integer

    Public Property Lag As Integer

    Public Property RelationshipType As RelationshipType


End Class


End Namespace
