' Pairs an application identifier with the Task it changes.
Namespace Plans


Public Class TaskChanges
    Public Property AppId As ApplicationIdentifier
    Public Property Task As Task
End Class

End Namespace
