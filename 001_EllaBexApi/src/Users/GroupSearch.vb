' Holds group search criteria; both text criteria start empty, and the nullable ones start as
' Nothing.
Namespace Users
	Public Class GroupSearch
		Public Sub New()
			Me.NameLike = String.Empty
			Me.HasSystemAppName = String.Empty
		End Sub

		Public Property IsActive As Boolean?
		Public Property NameLike As String
		Public Property HasAppID As Integer?
		Public Property HasSystemAppName As String
	End Class
End Namespace
