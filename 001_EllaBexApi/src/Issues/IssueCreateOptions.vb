' Option holder passed when an issue is created.
Namespace Issues
	Public Class IssueCreateOptions
		Public Property NotifyOnClosed As Boolean
	End Class
End Namespace
