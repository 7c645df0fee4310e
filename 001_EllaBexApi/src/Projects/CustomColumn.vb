' Pairs a custom column's index with the name shown for it.
Namespace Projects
Public Class CustomColumn

#Region "Properties"

	Public Property Index() As Integer

	Public Property DisplayName() As String

#End Region

End Class
End Namespace
