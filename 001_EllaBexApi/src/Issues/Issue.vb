' Describes one issue as a flat record that mixes fields a client may set with read-only fields
' filled from related data, such as category, status, priority, project, users and the last
' update. Editable marks which side owns each field, and Required and StringLength give the
' DataAnnotations validation rules. String fields start as String.Empty, so they hold no Nothing
' unless it is assigned.
Imports EllaBex.Api.CustomAttributes
Imports System.ComponentModel.DataAnnotations

Namespace Issues
Public Class Issue
    <Editable(False)>
    Public Property ID As Integer = 0
    ''' <summary>
    ''' Required rejects empty strings by default, so the String.Empty starting value fails
    ''' validation until a title is given; StringLength caps it at 255 characters.
    ''' </summary>
    <Editable(True)>
    <Required>
    <StringLength(255)>
    Public Property Title As String = String.Empty
    <Editable(True)>
    <StringLength(4000)>
    <DataType(DataType.MultilineText)>
    Public Property Description As String = String.Empty
    <Editable(True)>
    Public Property EstimatedHours As Double = 0
    <Editable(False)>
    Public Property ActualHours As Double = 0
    <Editable(False)>
    Public Property IsRead As Boolean
    ''' <summary>
    ''' Required cannot fail on an Integer because it is never Nothing, so the starting value 0
    ''' passes validation just as a real ID does; the same holds for StatusID, PriorityID and
    ''' ProjectID.
    ''' </summary>
    <Editable(True)>
    <Required>
    Public Property CategoryID As Integer = 0
    <Editable(False)>
    Public Property CategoryName As String = String.Empty
    <Editable(True)>
    <Required>
    Public Property StatusID As Integer = 0
    <Editable(False)>
    Public Property StatusName As String = String.Empty
    <Editable(False)>
    Public Property StatusValue As Integer

    <Editable(False)>
    Public Property DaysOld As Integer = 0

    ''' <summary>
    ''' Date is a value type, so an unset date holds Date.MinValue, not Nothing; DataType.Date is
    ''' only a formatting hint and performs no range check.
    ''' </summary>
    <Editable(True)>
    <DataType(DataType.Date)>
    Public Property StartDate As Date
    <Editable(True)>
    <DataType(DataType.Date)>
    Public Property EndDate As Date
    <Editable(False)>
    Public Property CompletedDate As Date
    <Editable(False)>
    Public Property CompletedUID As String = String.Empty
    <Editable(False)>
    Public Property CompletedFullName As String = String.Empty
    <Editable(True)>
    <Required>
    Public Property PriorityID As Integer = 0
    <Editable(False)>
    Public Property PriorityName As String = String.Empty
    <Editable(False)>
    Public Property PriorityOrder As Double = 0

    ''' <summary>
    ''' Required but not Editable: the value must be present, yet it is marked as not open to change
    ''' by the client.
    ''' </summary>
    <Editable(False)>
    <Required>
    Public Property ProjectID As Integer = 0
    <Editable(False)>
    Public Property ProjectName As String = String.Empty
    <Editable(False)>
    Public Property CreatedDate As Date
    <Editable(False)>
    Public Property CreatedFullName As String = String.Empty
    <Editable(False)>
    Public Property CreatedUID As String = String.Empty
    <Editable(False)>
    Public Property CreatedEmail As String = String.Empty
    <Editable(False)>
    Public Property ResponsibleFullName As String = String.Empty
    <Editable(True)>
    Public Property ResponsibleUID As String = String.Empty
    <Editable(False)>
    Public Property ResponsibleEmail As String = String.Empty
    <Editable(False)>
    Public Property ResponsibleIsRead As Boolean
    <Editable(False)>
    Public Property ResponsibleDateRead As Date
    <Editable(False)>
    Public Property ModifiedDate As Date
    <Editable(False)>
    Public Property ModifiedFullName As String = String.Empty
    <Editable(False)>
    Public Property ModifiedUID As String = String.Empty
    <Editable(True)>
    Public Property TaskID As Integer = 0
    <Editable(False)>
    Public Property TaskName As String = String.Empty
    <Editable(False)>
    Public Property Flagged As Boolean = False
    ''' <summary>
    ''' Assigning Nothing to a Date yields Date.MinValue, the same value an unassigned Date would
    ''' hold.
    ''' </summary>
    <Editable(False)>
    Public Property DateFlagged As Date = Nothing
    <Editable(False)>
    <DataType(DataType.MultilineText)>
    Public Property LastUpdateText As String = String.Empty
    <Editable(False)>
    Public Property LastUpdatedDate As Date
    <Editable(False)>
    Public Property LastUpdatedByFullName As String = String.Empty
    <Editable(False)>
    Public Property LastUpdatedByUID As String = String.Empty
    ''' <summary>
    ''' Has no initializer, so it stays Nothing until set, and any code that enumerates it must
    ''' allow for that.
    ''' </summary>
    <Editable(True)>
    Public Property Attributes As IEnumerable(Of CustomAttribute)

End Class
End Namespace
