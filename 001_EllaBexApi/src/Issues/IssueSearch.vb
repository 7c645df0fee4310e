' Data holder for issue search criteria, combining ID arrays, date ranges, user IDs, a name
' pattern and custom attribute values.
Imports EllaBex.Api.CustomAttributes

Namespace Issues
	Public Class IssueSearch

		''' <summary>
		''' Nullable, so leaving it unset can be told apart from an explicit zero.
		''' </summary>
		Public Property MaxResults As Integer?
		Public Property ID As String
		Public Property ProjectIDs As Integer()
		Public Property StatusIDs As Integer()
		Public Property StatusIDsNot As Integer()
		Public Property PriorityIDs As Integer()
		Public Property CategoryIDs As Integer()
		''' <summary>
		''' Date is a non-nullable value type, so an unset range bound holds the default of
		''' midnight, 1 January 0001, not Nothing.
		''' </summary>
		Public Property EndDateFrom As Date
		Public Property EndDateTo As Date
		Public Property ModifiedDateFrom As Date
		Public Property ModifiedDateTo As Date
		Public Property CreatedUID As String
		Public Property CreatedDateFrom As Date
		Public Property CreatedDateTo As Date
		Public Property UpdatedFrom As Date
		Public Property UpdatedTo As Date
		Public Property UpdatedUID As String
		Public Property ResponsibilityUID As String
		Public Property NameLike As String
		Public Property CustomAttributes As List(Of CustomAttribute)

	End Class
End Namespace
