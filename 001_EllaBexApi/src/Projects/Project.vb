' Holds one project record as a set of public auto-properties with no logic of its own. Each
' property carries DataAnnotations metadata: Editable separates fields a caller may supply from
' those filled in elsewhere, Required and StringLength set rules that the DataAnnotations
' Validator checks, and DataType gives formatting hints only. Property initializers run when an
' instance is created, so a new object starts with empty strings, zero numbers and
' DateTime.MinValue dates. Only NonWorkingDays starts with a list. Nothing here keeps related
' fields consistent, such as start before end or IsPublic against IsPrivate.
Imports EllaBex
Imports System.ComponentModel.DataAnnotations

Namespace Projects
''' <summary>
''' Represents EllaBex Project object.
''' </summary>
Public Class Project

    ''' <summary>
    ''' A parameterless constructor lets serializers and model binders create instances. All
    ''' defaults come from the property initializers, which run before this body.
    ''' </summary>
    Sub New()

    End Sub

#Region " Properties "

    ''' <summary>
    ''' Editable(False) is metadata only. The setter stays public, so code can still assign ID, and
    ''' only consumers that read the attribute treat it as read-only.
    ''' </summary>
    <Editable(False)>
    Public Property ID As Int32

    ''' <summary>
    ''' Required rejects Nothing and, by default, empty or whitespace strings. A fresh instance with
    ''' the String.Empty default therefore fails validation until a name is set. StringLength caps
    ''' the name at 250 characters.
    ''' </summary>
    <Editable(True)>
    <Required()>
    <StringLength(250)>
    Public Property Name As String = String.Empty

    <Editable(False)>
    Public Property IsRead As Boolean

    ''' <summary>
    ''' DataType(Currency) only marks the value for display formatting. It adds no range check, so a
    ''' negative amount still passes validation.
    ''' </summary>
    <Editable(True)>
    <DataType(DataType.Currency)>
    Public Property Budget As Double

    ''' <summary>
    ''' Int32 can never be Nothing, so Required is satisfied by any value, including the default 0.
    ''' </summary>
    <Editable(True)>
    <Required()>
    Public Property AccountID As Int32

    <Editable(False)>
    Public Property AccountName As String = String.Empty

    ''' <summary>
    ''' DataType(EmailAddress) is a hint and does not check the address format.
    ''' </summary>
    <Editable(False)>
    <DataType(DataType.EmailAddress)>
    Public Property SponsorEmail As String = String.Empty

    <Editable(True)>
    Public Property SponsorUID As Guid

    <Editable(False)>
    Public Property SponsorName As String = String.Empty

    <Editable(False)>
    Public Property CreatedDate As DateTime

    <Editable(False)>
    Public Property ModifiedDate As DateTime

    <Editable(False)>
    Public Property ModifiedUID As Guid

    <Editable(False)>
    Public Property ModifiedFullName As String = String.Empty

    <Editable(False)>
    Public Property StatusModifiedDate As DateTime

    <Editable(True)>
    <StringLength(4000)>
    <DataType(DataType.MultilineText)>
    Public Property Description As String = String.Empty

    <Editable(True)>
    <DataType(DataType.Currency)>
    Public Property ExpensesBudget As Double

    <Editable(False)>
    <DataType(DataType.Currency)>
    Public Property ExpensesBudgetUsed As Double

    <Editable(False)>
    Public Property ActualHours As Double

    <Editable(True)>
    Public Property AllowProjectTime As Boolean

    <Editable(True)>
    Public Property ApproveTimeByReportsTo As Boolean

    <Editable(False)>
    Public Property BriefcasePath As String = String.Empty

    ''' <summary>
    ''' Assigning Nothing to a DateTime gives DateTime.MinValue, the same value an uninitialized
    ''' DateTime holds, so this initializer changes nothing.
    ''' </summary>
    <Editable(False)>
    Public Property EndDateBaseline As DateTime = Nothing

    <Editable(False)>
    Public Property Identifier As String = String.Empty

    <Editable(True)>
    Public Property PriorityID As Int32

    <Editable(False)>
    Public Property PriorityName As String = String.Empty

    <Editable(True)>
    Public Property IsActive As Boolean = True

    <Editable(True)>
    <DataType(DataType.Currency)>
    Public Property TimeBudget As Double

    <Editable(False)>
    <DataType(DataType.Currency)>
    Public Property TimeBudgetUsed As Double

    <Editable(False)>
    Public Property TypeCategoryID As Int32

    <Editable(False)>
    Public Property TypeCategoryName As String = String.Empty

    ''' <summary>
    ''' As with AccountID, Required on an Int32 passes for 0.
    ''' </summary>
    <Editable(True)>
    <Required()>
    Public Property TypeID As Int32

    <Editable(False)>
    Public Property TypeName As String = String.Empty

    <Editable(False)>
    Public Property IsPrivate As Boolean

    ''' <summary>
    ''' IsPublic is editable while IsPrivate is not, and the class does not keep the two opposite.
    ''' </summary>
    <Editable(True)>
    Public Property IsPublic As Boolean

    <Editable(True)>
    Public Property IsPublished As Boolean

    <Editable(False)>
    Public Property StartDateBaseline As DateTime = Nothing

    <Editable(False)>
    Public Property TemplateID As Int32 = 0

    <Editable(False)>
    Public Property PercentComplete As Int32 = 0

    <Editable(True)>
    Public Property IsAgile As Boolean

    <Editable(False)>
    Public Property MinScheduledDate As DateTime

    <Editable(False)>
    Public Property MaxScheduledDate As DateTime

    <Editable(False)>
    Public Property MinPendingScheduleDate As DateTime

    <Editable(False)>
    Public Property MaxPendingScheduleDate As DateTime

    <Editable(True)>
    Public Property UpdateStartEnd As Boolean

    <Editable(True)>
    Public Property ScheduleHoursByPlan As Boolean

    ''' <summary>
    ''' With no initializer, this starts at the enum's underlying value 0.
    ''' </summary>
    <Editable(True)>
    Public Property AllocationEditMode As ResourceAllocationEditMode

    <Editable(True)>
    Public Property UseRemainingHours As Boolean

    <Editable(True)>
    Public Property AlertOnEstimatedHoursExceeded As Boolean

    <Editable(True)>
    Public Property AlertOnAssignedHoursExceeded As Boolean

    <Editable(False)>
    Public Property Admin2UID As Guid

    <Editable(False)>
    Public Property Admin2FullName As String = String.Empty

    <Editable(False)>
    <DataType(DataType.EmailAddress)>
    Public Property Admin2Email As String = String.Empty

    <Editable(False)>
    Public Property RequestWorkflowID As Int32 = 0

    <Editable(True)>
    Public Property ClassificationID As Integer = 0

    <Editable(False)>
    Public Property ClassificationName As String = ""


    <Editable(True)>
    Public Property AddContact As Boolean = False

    <Editable(False)>
    Public Property DateScored As DateTime = Nothing

    <Editable(False)>
    Public Property AdminName As String = String.Empty

    <Editable(False)>
    Public Property AdminUID As Guid

    <Editable(False)>
    Public Property AdminEmail As String = String.Empty

    <Editable(False)>
    Public Property EndDateInitial As DateTime = Nothing

    ''' <summary>
    ''' DateTime cannot hold Nothing, so EndDateInitial alone cannot show that no value exists. This
    ''' separate Boolean, False by default, is the only field here able to carry that.
    ''' </summary>
    <Editable(False)>
    Public Property EndDateInitialIsNull As Boolean = False

    ''' <summary>
    ''' Nothing assigned to a Double is 0.
    ''' </summary>
    <Editable(False)>
    <DataType(DataType.Currency)>
    Public Property ExpensesBudgetInitial As Double = Nothing

    <Editable(False)>
    Public Property StartDateInitial As DateTime = Nothing

    <Editable(False)>
    Public Property StartDateInitialIsNull As Boolean = False

    <Editable(False)>
    <DataType(DataType.Currency)>
    Public Property BudgetInitial As Double = Nothing

    <Editable(False)>
    <DataType(DataType.Currency)>
    Public Property TimeBudgetInitial As Double = Nothing

    <Editable(False)>
    Public Property RequestStatus As String = String.Empty

    ''' <summary>
    ''' StringLength caps this at 5000 characters, and unlike Description it has no DataType hint.
    ''' </summary>
    <Editable(True)>
    <StringLength(5000)>
    Public Property Requirements As String = String.Empty

    <Editable(False)>
    Public Property IntangibleBenefits As String = String.Empty

    <Editable(False)>
    Public Property CreatedUID As Guid = Guid.Empty

    <Editable(False)>
    Public Property CreatedFullName As String = String.Empty

    <Editable(False)>
    Public Property CreatedEmail As String = String.Empty

    <Editable(False)>
    Public Property StatusName As String = String.Empty

    <Editable(False)>
    Public Property ApplyMetrics As Boolean = False

    <Editable(False)>
    Public Property StatusComments As String = String.Empty

    <Editable(False)>
    Public Property StatusModifiedByUID As Guid

    <Editable(False)>
    Public Property StatusModifiedByFullName As String = String.Empty

    <Editable(False)>
    Public Property DeductAmount As Double = 0

    <Editable(False)>
    Public Property TimeAmount As Double = 0

    <Editable(False)>
    Public Property EstimatedHours As Double


    <Editable(False)>
    Public Property EstimatedHoursInitial As Double = 0

    <Editable(False)>
    Public Property ScheduledHours As Double = 0

    <Editable(False)>
    Public Property PendingHours As Double = 0

    ''' <summary>
    ''' Required on a DateTime passes for DateTime.MinValue, and no rule here ties StartDate to
    ''' EndDate.
    ''' </summary>
    <Editable(True)>
    <Required()>
    <DataType(DataType.Date)>
    Public Property EndDate As DateTime

    <Editable(True)>
    <Required()>
    <DataType(DataType.Date)>
    Public Property StartDate As DateTime

    <Editable(False)>
    Public Property StatusID As Integer = 0

    ''' <summary>
    ''' With no initializer, Health starts at the enum's 0 value. HealthName and HealthDescription
    ''' also have no initializer, so unlike the other strings they start as Nothing and need a null
    ''' check before string calls.
    ''' </summary>
    <Editable(False)>
    Public Property Health As HealthChoice

    <Editable(False)>
    Public Property HealthName As String

    <Editable(False)>
    Public Property HealthDescription As String

    <Editable(False)>
    Public Property ReferenceType As String = String.Empty

    <Editable(False)>
    Public Property ReferenceID As String = String.Empty

    <Editable(False)>
    Public Property StatusDescription As String = String.Empty


#End Region

#Region " Custom Properties "

    <Editable(False)>
    Public Property GoalsScore As Double = 0

    ''' <summary>
    ''' RisksScore starts at 1, while the other scores start at 0.
    ''' </summary>
    <Editable(False)>
    Public Property RisksScore As Double = 1

    <Editable(False)>
    Public Property ScorecardScore As Double = 0

    <Editable(False)>
    Public Property CompositeScore As Double = 0

    <Editable(False)>
    Public Property CompositeScorePct As Double = 0

#End Region


    <Editable(False)>
    Public Property InternalTypeID As String = String.Empty

    <Editable(False)>
    Public Property PortfoliosCount As Int32 = 0

    ''' <summary>
    ''' Attributes and CustomColumns have no initializer and stay Nothing until assigned, so callers
    ''' must check before adding or iterating.
    ''' </summary>
    <Editable(True)>
    Public Property Attributes As List(Of CustomAttributes.CustomAttribute)

    <Editable(False)>
    Public Property CustomColumns As List(Of CustomColumn)


#Region " Available Features "

    <Editable(False)>
    Public Property IsBaselineSupported As Boolean

    <Editable(False)>
    Public Property IsResourceAssignmentSupported As Boolean

    <Editable(False)>
    Public Property IsTaskDetailSupported As Boolean

    <Editable(False)>
    Public Property IsTaskUpdateSupported As Boolean

    <Editable(False)>
    Public Property IsTimeEntrySupported As Boolean

    <Editable(False)>
    Public Property IsTicketToTaskConversionSuppoted As Boolean

#End Region

#Region " Service "

    <Editable(True)>
    Public Property ServiceID As Integer = 0

    <Editable(False)>
    Public Property ServiceName As String = String.Empty


    <Editable(False)>
    Public Property ServiceCategoryID As Integer = 0

    <Editable(False)>
    Public Property ServiceCategoryName As String = String.Empty

#End Region


    ''' <summary>
    ''' A new list is created for each instance, so Add works on a fresh object; the list starts
    ''' empty.
    ''' </summary>
    <Editable(False)>
    Public Property NonWorkingDays As New List(Of Date)

End Class
End Namespace
