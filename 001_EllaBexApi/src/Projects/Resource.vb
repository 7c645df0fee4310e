' Describes a project resource by ID, names, reference number and profile image file, where
' Editable(False) marks fields that annotation-aware editors should not change.
Imports System.ComponentModel.DataAnnotations

Namespace Projects
Public Class Resource

#Region "Properties"

	<Editable(False)>
	Public Property UID() As Guid

	<Editable(False)>
	Public Property FullName() As String


	Public Property FirstName() As String


	Public Property LastName() As String


	Public Property ReferenceID() As Integer

	<Editable(False)>
	Public Property ProfileImageFileName() As String

#End Region

End Class
End Namespace
