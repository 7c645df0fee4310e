Namespace Tickets
''' <summary>
''' Options applied when a ticket is created. A new instance turns all three notifications on and
''' leaves automatic assignment and requestor creation off, so callers must opt in to those two.
''' </summary>
Public Class TicketCreateOptions
    ''' <summary>
    ''' Send notification to requested reviewers if a review exists. Also set this to true if not sent via API
    ''' </summary>
    Public Property EnableNotifyReviewer As Boolean = True
    ''' <summary>
    ''' Notify the requestor about changes, including creation
    ''' </summary>
    Public Property NotifyRequestor As Boolean = True

    ''' <summary>
    ''' Notify the person responsible about changes, including creation
    ''' </summary>
    Public Property NotifyResponsible As Boolean = True

    ''' <summary>
    ''' Specifies whether the ticket responsibility should be auto assigned.  If true, the ticket will be assigned to the
    ''' requestor if it is the only responsible user
    ''' </summary>
    Public Property AutoAssignResponsibility As Boolean = False

    ''' <summary>
    ''' Set this option to true if you would like to allow anonymous requestors not created within EllaBex to be created
    ''' via integration service This can also be used for reference designated requestors that are not user accounts.
    ''' </summary>
    Public Property AllowRequestorCreation As Boolean = False
End Class
End Namespace
