' Wraps a single string application ID so it can be passed as one object.
Namespace Plans


Public Class ApplicationIdentifier
    Public Property AppID As String
End Class

End Namespace
