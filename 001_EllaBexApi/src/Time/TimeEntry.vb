' Holds one dated record of hours logged against a time account, with display hints.
Imports System.ComponentModel.DataAnnotations

Namespace Time
	Public Class TimeEntry
		Public Property Id As Integer
		Public Property TimeAccountId As Integer
		''' <summary>
		''' Date is bracketed because it is a Visual Basic keyword; DataType marks date-only input.
		''' </summary>
		<DataType(DataType.Date)>
		Public Property [Date] As Date
		Public Property Hours As Double
		<DataType(DataType.MultilineText)>
		Public Property Description As String
	End Class
End Namespace
