' Pairs an Int32 priority id with a name string.
Namespace Boards
Public Class Priority

#Region "Properties"
    Public Property Id As Int32
    Public Property Name As String
#End Region

End Class
End Namespace
