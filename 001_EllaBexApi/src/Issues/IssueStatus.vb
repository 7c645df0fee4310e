' Data holder describing one issue status, with a display order and a StatusClass value.
Imports System.ComponentModel.DataAnnotations

Imports EllaBex.Api.Statuses

Namespace Issues
    Public Class IssueStatus

		Public Property ID As Integer
		Public Property Name As String
		''' <summary>
		''' The DataType annotation marks this as multiline text for annotation-aware consumers; it
		''' starts empty rather than Nothing.
		''' </summary>
		<DataType(DataType.MultilineText)> Public Property Description As String = String.Empty
		Public Property Order As Double = 0
		Public Property StatusClass As StatusClass = StatusClass.None
		Public Property IsActive As Boolean
		Public Property IsDefault As Boolean

	End Class
End Namespace
