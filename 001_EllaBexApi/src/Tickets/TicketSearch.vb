Imports EllaBex.Api.CustomAttributes

Namespace Tickets
''' <summary>
''' Criteria for searching tickets, sent as one object. Date filters come in From and To pairs
''' around a single field. People are identified by Guid, and most other filters take arrays of
''' integer IDs so one search can match several values.
''' </summary>
Public Class TicketSearch
    ''' <summary>
    ''' Only these four properties get start values. Every other filter keeps its type's default:
    ''' Nothing for arrays, strings, the CustomAttributes list, Guid? and Date? values. New filters
    ''' added to this class start that way too unless they are given a value here.
    ''' </summary>
    Public Sub New()
        ' A new search covers only the Ticket class, so service requests and problems are not
        ' matched until a caller sets this property. Assigning a new array replaces this default
        ' rather than adding to it. To search several classes, pass all of them, for example {
        ' TicketClass.Ticket, TicketClass.ServiceRequest } if those members exist.
        Me.TicketClassification = { TicketClass.Ticket }
        ' Unless a caller changes it, a search asks for at most 300 results, which matches the
        ' limit stated on MaxResults. A caller wanting more has to set a larger value on each new
        ' instance.
        Me.MaxResults = 300
        ' SLAUnmetConstraints here and the SlaUnmetConstraints property are the same member,
        ' because Visual Basic names are case-insensitive. A case-sensitive text search or rename
        ' can miss one of the two spellings. Assigning None explicitly means the starting value
        ' does not depend on which enum member holds zero.
        Me.SLAUnmetConstraints = UnmetConstraintSearchType.None
        ' Nothing is already the default for a Boolean?, so this line only makes the three-way
        ' choice visible. Nothing selects neither the True behaviour (only tickets with a
        ' ReferenceCode) nor the False behaviour (only tickets without one) described on the
        ' property.
        Me.HasReferenceCode = Nothing
    End Sub

    ''' <summary>
    ''' Filter results by ticket/service request/problem class
    ''' </summary>
    Public Property TicketClassification As TicketClass()

    ''' <summary>
    ''' Max results to return.  Results are limited to 300 by default
    ''' </summary>
    Public Property MaxResults As Integer

    ''' <summary>
    ''' The ID of the ticket
    ''' </summary>
    Public Property TicketID As Integer?

    ''' <summary>
    ''' Filter based on parent ticket ID
    ''' </summary>
    Public Property ParentTicketID As Integer?

    ''' <summary>
    ''' Searches on ticket ID, title, description, requestor name, responsibility name (full, first, or last), requestor department, responsibility primary department, and primary department
    ''' </summary>
    Public Property SearchText As String

    ''' <summary>
    ''' Filters on the tickets current workflow status ID
    ''' </summary>
    Public Property StatusIDs As Integer()

    ''' <summary>
    ''' Filters on the tickets past associated status as the values passed in as the parameter
    ''' </summary>
    Public Property PastStatusIDs As Integer()

    ''' <summary>
    ''' Filters on workflow status classes.  Valid values are as follows<br />
    ''' 1 = New<br />
    ''' 2 = In Process<br />
    ''' 3 = Complete<br />
    ''' 4 = Hold<br />
    ''' 5 = Cancelled<br />
    ''' 6 = Closed
    ''' </summary>
    Public Property StatusClassIDs As Integer()

    ''' <summary>
    ''' Filters on specified priority IDs
    ''' </summary>
    Public Property PriorityIDs As Integer()

    ''' <summary>
    ''' Filters on specified urgency IDs
    ''' </summary>
    Public Property UrgencyIDs As Integer()

    ''' <summary>
    ''' Filters on specified impact IDs
    ''' </summary>
    Public Property ImpactIDs As Integer()

    ''' <summary>
    ''' Filters for results for specified account
    ''' </summary>
    Public Property AccountIDs As Integer()

    ''' <summary>
    ''' Filters for results for the specified ticket or service request types
    ''' </summary>
    Public Property TypeIDs As Integer()

    ''' <summary>
    ''' Filters on specified source IDs
    ''' </summary>
    Public Property SourceIDs As Integer()

    ''' <summary>
    ''' Search for tickets updated after a certain date
    ''' </summary>
    Public Property UpdatedDateFrom As Date?

    ''' <summary>
    ''' Search for tickets updated before a certain date
    ''' </summary>
    Public Property UpdatedDateTo As Date?

    ''' <summary>
    ''' Search on a specific updator
    ''' </summary>
    Public Property UpdatedByUid As Guid?

    ''' <summary>
    ''' Search for tickets modified after a certain date
    ''' </summary>
    Public Property ModifiedDateFrom As Date?

    ''' <summary>
    ''' Search for tickets modified before a certain date
    ''' </summary>
    Public Property ModifiedDateTo As Date?

    ''' <summary>
    ''' Search on a specific modifyer
    ''' </summary>
    Public Property ModifiedByUid As Guid?

    ''' <summary>
    ''' Search for ticket start dates after a certain date
    ''' </summary>
    Public Property StartDateFrom As Date?

    ''' <summary>
    ''' Search for ticket start dates before a certain date
    ''' </summary>
    Public Property StartDateTo As Date?

    ''' <summary>
    ''' Search for ticket end dates after a certain date
    ''' </summary>
    Public Property EndDateFrom As Date?

    ''' <summary>
    ''' Search for ticket end dates before a certain date
    ''' </summary>
    Public Property EndDateTo As Date?

    ''' <summary>
    ''' Search for ticket responded dates after a certain date
    ''' </summary>
    Public Property RespondedDateFrom As Date?

    ''' <summary>
    ''' Search for ticket responded dates before a certain date
    ''' </summary>
    Public Property RespondedDateTo As Date?

    ''' <summary>
    ''' Search for tickets responded by a specific user
    ''' </summary>
    Public Property RespondedByUid As Guid?

    ''' <summary>
    ''' Search for closed dates after a certain date
    ''' </summary>
    Public Property ClosedDateFrom As Date?

    ''' <summary>
    ''' Search for closed dates before a certain date
    ''' </summary>
    Public Property ClosedDateTo As Date?

    ''' <summary>
    ''' Search for tickets closed by a specific user
    ''' </summary>
    Public Property ClosedByUid As Guid?

    ''' <summary>
    ''' Search for ticket respond-by dates after a certain date
    ''' </summary>
    Public Property RespondByDateFrom As Date?

    ''' <summary>
    ''' Search for ticket respond-by dates before a certain date
    ''' </summary>
    Public Property RespondByDateTo As Date?

    ''' <summary>
    ''' Search for ticket close-by dates after a certain date
    ''' </summary>
    Public Property CloseByDateFrom As Date?

    ''' <summary>
    ''' Search for ticket close-by dates before a certain date
    ''' </summary>
    Public Property CloseByDateTo As Date?

    ''' <summary>
    ''' Search for created dates after a certain date
    ''' </summary>
    Public Property CreatedDateFrom As Date?

    ''' <summary>
    ''' Search for created dates before a certain date
    ''' </summary>
    Public Property CreatedDateTo As Date?

    ''' <summary>
    ''' Search for tickets created by a specific user
    ''' </summary>
    Public Property CreatedByUid As Guid?

    ''' <summary>
    ''' Search for tickets at most X days old.  Set this to 1 to get tickets created today.
    ''' </summary>
    Public Property DaysOldFrom As Integer?

    ''' <summary>
    ''' Search for tickets at least X days old.  Set this to 1 to get tickets that have been open for more than a day.
    ''' </summary>
    Public Property DaysOldTo As Integer?

    ''' <summary>
    ''' Filters for tickets with responsibility of a specific user or users
    ''' </summary>
    Public Property ResponsibilityUids As Guid()

    ''' <summary>
    ''' Filters for tickets with responsibility of a specific group or groups
    ''' </summary>
    Public Property ResponsibilityGroupIDs As Integer()

    ''' <summary>
    ''' Filters for tickets with responsibility of a user that is not responsible for an incomplete task in the ticket or a group that does not have incomplete tasks assigned in the ticket.
    ''' </summary>
    Public Property CompletedTaskResponsibilityFilter As Boolean?

    ''' <summary>
    ''' Filters for primary assignment of a specific user or users
    ''' </summary>
    Public Property PrimaryResponsibilityUids As Guid()

    ''' <summary>
    ''' Filters for primary assignment of a specific group or groups
    ''' </summary>
    Public Property PrimaryResponsibilityGroupIDs As Integer()

    ''' <summary>
    ''' Filters for tickets with the specified SLA ID
    ''' </summary>
    Public Property SlaIDs As Integer()

    ''' <summary>
    ''' Specifies whether to filter for tickets with or without an SLA violation
    ''' </summary>
    Public Property SlaViolationStatus As Boolean?

    ''' <summary>
    ''' Allows filtering based on which SLA constraints are not met
    ''' </summary>
    Public Property SlaUnmetConstraints As UnmetConstraintSearchType

    ''' <summary>
    ''' Filters for any articles associated with the specified knowledge base article IDs
    ''' </summary>
    Public Property KBArticleIDs As Integer()

    ''' <summary>
    ''' Filters for assigned or non-assigned tickets
    ''' </summary>
    Public Property AssignmentStatus As Boolean?

    ''' <summary>
    ''' Filters for tickets converted to tasks
    ''' </summary>
    Public Property ConvertedToTask As Boolean?

    ''' <summary>
    ''' Filters for workflow reviews by a particular reviewer
    ''' </summary>
    Public Property ReviewerUid As Guid?

    ''' <summary>
    ''' Filters on ticket submitter
    ''' </summary>
    Public Property SubmitterUid As Guid?

    ''' <summary>
    ''' Filter for tickets with a specific associated user account
    ''' </summary>
    Public Property UserAccountsUid As Guid?

    ''' <summary>
    ''' Filter for tickets with a specific associated user group
    ''' </summary>
    Public Property UserGroupsUid As Guid?

    ''' <summary>
    ''' Filters for the specified requestor (note - if the requestor is an anonymous requestor record and not a user account record within EllaBex, please see the RequestorEmailSearch filter property.)
    ''' </summary>
    Public Property RequestorUids As Guid()

    ''' <summary>
    ''' Filter on partial requestor name
    ''' </summary>
    Public Property RequestorNameSearch As String

    ''' <summary>
    ''' Filter on partial requestor email address (Note - this should be used when unable to pass in a RequestorUids or UserAccountsUid - for example, an anonymous requestor not found within EllaBex)
    ''' </summary>
    Public Property RequestorEmailSearch As String

    ''' <summary>
    ''' Filter on requestor phone number
    ''' </summary>
    Public Property RequestorPhoneSearch As String

    ''' <summary>
    ''' Filter on specific configuration items associated with the ticket
    ''' </summary>
    Public Property ConfigurationItemIDs As Integer()

    ''' <summary>
    ''' Excludes specific configuration items associated with the ticket
    ''' </summary>
    Public Property ExcludeConfigurationItemIDs As Integer()

    ''' <summary>
    ''' Filter on whether a ticket is currently On Hold
    ''' </summary>
    Public Property IsOnHold As Boolean?

    ''' <summary>
    ''' The earliest date to which an On Hold ticket will go off hold.
    ''' </summary>
    Public Property GoesOffHoldFrom As Date?

    ''' <summary>
    ''' The latest date to which an On Hold ticket will go off hold.
    ''' </summary>
    Public Property GoesOffHoldTo As Date?

    ''' <summary>
    ''' Filter on specific ticket location ID associated with the ticket
    ''' </summary>
    Public Property LocationIDs As Integer()

    ''' <summary>
    ''' Filter on specific ticket location room ID associated with the ticket 
    ''' </summary>
    Public Property LocationRoomIDs As Integer()

    ''' <summary>
    ''' Filter on specific service ID associated with the ticket request 
    ''' </summary>
    Public Property ServiceIDs As Integer()

    ''' <summary>
    ''' Filter on custom attribute values for a ticket
    ''' </summary>
    Public Property CustomAttributes As List(Of CustomAttribute)

    ''' <summary>
    ''' If true, only returns Tickets with a ReferenceCode defined.  If false, returns ticktes with no ReferenceCode
    ''' </summary>
    Public Property HasReferenceCode As Boolean?
End Class
End Namespace
