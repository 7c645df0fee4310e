Namespace Users
	''' <summary>
	''' Contains user-related objects
	''' </summary>
	Friend Class NamespaceDoc
	End Class
End Namespace
