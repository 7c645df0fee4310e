' Extends User with membership facts for one group; each added property is marked read-only for
' editors.
Imports System.ComponentModel.DataAnnotations

Namespace Users
	Public Class GroupMember
		Inherits User

		<Editable(False)>
		Public Property IsPrimaryGroup As Boolean
		<Editable(False)>
		Public Property IsGroupManager As Boolean
		<Editable(False)>
		Public Property IsGroupNotified As Boolean
		<Editable(False)>
		Public Property AddedToGroupDate As DateTime
	End Class
End Namespace
