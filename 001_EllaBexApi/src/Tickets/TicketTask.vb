' Holds one task belonging to a ticket as a plain data object. The constructor sets every string
' property to an empty string so callers can read them without null checks. It also defaults the
' task type to the ordinary ticket task with no detected conflicts. Annotations mark Description
' as multi-line text and both email properties as email addresses for annotation-aware UI or
' validation code.
Imports System.ComponentModel.DataAnnotations

Namespace Tickets
	<DebuggerDisplay("Ticket Task {Title} (ID: {ID})")>
	Public Class TicketTask
		Public Sub New()
			Me.Title = String.Empty
			Me.Description = String.Empty
			Me.CreatedFullName = String.Empty
			Me.CreatedEmail = String.Empty
			Me.ModifiedFullName = String.Empty
			Me.CompletedFullName = String.Empty
			Me.ResponsibleFullName = String.Empty
			Me.ResponsibleEmail = String.Empty
			Me.ResponsibleGroupName = String.Empty
			Me.PredecessorTitle = String.Empty
			Me.TypeID = TicketTaskType.TicketTask
			Me.DetectedConflictTypes = ConflictType.None
		End Sub

		Public Property ID As Integer
		Public Property TicketID As Integer
		Public Property Title As String
		<DataType(DataType.MultilineText)>
		Public Property Description As String
		Public Property IsActive As Boolean
		''' <summary>
		''' Nullable, so a task without a scheduled start or end holds Nothing rather than a date.
		''' </summary>
		Public Property StartDate As Nullable(Of DateTime)
		Public Property EndDate As Nullable(Of DateTime)
		Public Property CompleteWithinMinutes As Nullable(Of Integer)
		Public Property EstimatedMinutes As Integer
		Public Property ActualMinutes As Integer
		Public Property PercentComplete As Integer
		Public Property CreatedDate As DateTime
		Public Property CreatedUid As Guid
		Public Property CreatedFullName As String
		<DataType(DataType.EmailAddress)>
		Public Property CreatedEmail As String
		Public Property ModifiedDate As DateTime
		Public Property ModifiedUid As Guid
		Public Property ModifiedFullName As String
		''' <summary>
		''' Not nullable, so an uncompleted task holds DateTime's default value unless set;
		''' CompletedUid is the nullable completion field.
		''' </summary>
		Public Property CompletedDate As DateTime
		Public Property CompletedUid As Nullable(Of Guid)
		Public Property CompletedFullName As String
		Public Property ResponsibleUid As Nullable(Of Guid)
		Public Property ResponsibleFullName As String
		<DataType(DataType.EmailAddress)>
		Public Property ResponsibleEmail As String
		''' <summary>
		''' Plain Integer, so a task with no responsible group reads 0 here, unlike the nullable
		''' ResponsibleUid.
		''' </summary>
		Public Property ResponsibleGroupID As Integer
		Public Property ResponsibleGroupName As String
		Public Property PredecessorID As Integer
		Public Property PredecessorTitle As String
		''' <summary>
		''' Bracketed because Order is a Visual Basic keyword.
		''' </summary>
		Public Property [Order] As Integer
		Public Property TypeID As TicketTaskType
		Public Property DetectedConflictCount As Integer
		Public Property DetectedConflictTypes As ConflictType
		Public Property LastConflictScanDateUtc As DateTime
	End Class
End Namespace
