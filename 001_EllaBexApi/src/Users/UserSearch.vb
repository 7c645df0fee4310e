Namespace Users
    ''' <summary>
    ''' The nullable Booleans are tri-state filters, and Nothing turns a filter off. IsActive starts
    ''' as True, so a search that leaves it untouched is limited to active users. To include
    ''' inactive users as well, set IsActive to Nothing. The string filters start as empty strings
    ''' rather than Nothing, and an empty AppName searches all applications. AppName and
    ''' ReferenceIDs apply only when IsEmployee is False, and AccountID only when searching for
    ''' employees. MaxResults, AccountID, SecurityRoleID and ReferenceIDs start as Nothing.
    ''' </summary>
    Public Class UserSearch
        ''' <summary>
        ''' Gets or sets the text on which to search. 
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks>This searches first name, last name, and email address</remarks>
        Public Property SearchText As String = ""

        ''' <summary>
        ''' Gets or sets whether to search for Active users.
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks>Null will turn this filter off. Default value is true.</remarks>
        Public Property IsActive As Boolean? = True

        ''' <summary>
        ''' Gets or sets whether to search only for employees.
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks>Null will turn this filter off.</remarks>
        Public Property IsEmployee As Boolean?

        ''' <summary>
        ''' Gets or sets the application name to which the desktop users are connected.
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks>Only applies if IsEmployee is set to False. If left blank, this will search all applications in the system.</remarks>
        Public Property AppName As String = ""

        ''' <summary>
        ''' Gets or sets the Account ID to which the users belong
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks>Only applies when searching for employees</remarks>
        Public Property AccountID As Integer?

        ''' <summary>
        ''' Gets or sets the maximum number of results to return
        ''' </summary>
        ''' <returns></returns>
        Public Property MaxResults As Integer?

        ''' <summary>
        ''' Gets or sets the IDs of the Reference Persons that have connections to these users.
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks>Only applies if the IsEmployee parameter is set to False.</remarks>
        Public Property ReferenceIDs As Integer()

        ''' <summary>
        ''' Gets or sets the External ID.
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks>This filter only searches for a specific External ID</remarks>
        Public Property ExternalID As String = String.Empty

        ''' <summary>
        ''' Gets or sets the Alternate ID.
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks>This filter only searches for a specific Alternate ID</remarks>
        Public Property AlternateID As String = String.Empty

        ''' <summary>
        ''' Gets or sets the User Name.
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks>This filter only searchs for a specific User Name</remarks>
        Public Property UserName As String = String.Empty

        ''' <summary>
        ''' Gets or sets the ID of the security role.
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks>Null will turn this filter off.</remarks>
        Public Property SecurityRoleID As Guid?

    End Class
End Namespace
