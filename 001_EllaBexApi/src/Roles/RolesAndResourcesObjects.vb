Imports System.ComponentModel.DataAnnotations

Namespace Roles

    ''' <summary>
    ''' Counts default to 0 and are not editable, so a count of 0 does not show whether it was
    ''' loaded. Required on the Double rates always passes, so a zero rate is accepted.
    ''' </summary>
    Public Class FunctionalRole
        ''' <summary>
        ''' ID of the functional role.
        ''' </summary>
        <Editable(False)>
        Public Property ID As Integer

        ''' <summary>
        ''' Functional role name.
        ''' </summary>
        <Editable(True)>
        <Required()>
        Public Property Name As String

        ''' <summary>
        ''' Standard rate.
        ''' </summary>
        <Editable(True)>
        <Required()>
        Public Property StandardRate As Double

        ''' <summary>
        ''' Cost rate.
        ''' </summary>
        <Editable(True)>
        <Required()>
        Public Property CostRate As Double

        ''' <summary>
        ''' Date created.
        ''' </summary>
        <Editable(False)>
        Public Property CreatedDate As Date

        ''' <summary>
        ''' Date modified.
        ''' </summary>
        <Editable(False)>
        Public Property ModifiedDate As Date

        ''' <summary>
        ''' Comments.
        ''' </summary>
        <Editable(True)>
        Public Property Comments As String

        ''' <summary>
        ''' Number of users assigned to this functional role.
        ''' </summary>
        <Editable(False)>
        Public Property UsersCount As Integer = 0

        ''' <summary>
        ''' Number of requests assigned to this functional role.
        ''' </summary>
        <Editable(False)>
        Public Property RequestsCount As Integer = 0

        ''' <summary>
        ''' Number of projects assigned to this functional role.
        ''' </summary>
        <Editable(False)>
        Public Property ProjectsCount As Integer = 0

        ''' <summary>
        ''' Number of opportunities assigned to this functional role.
        ''' </summary>
        <Editable(False)>
        Public Property OpportunitiesCount As Integer = 0

        ''' <summary>
        ''' Number of resource requests assigned to this functional role.
        ''' </summary>
        <Editable(False)>
        Public Property ResourceRequestsCount As Integer = 0
    End Class

    ''' <summary>
    ''' ReturnItemCounts starts as False. The count fields on FunctionalRole then keep their default
    ''' of 0 unless the caller sets it.
    ''' </summary>
    Public Class FunctionalRoleSearch
        ''' <summary>
        ''' Name like.
        ''' </summary>
        Public Property Name As String

        ''' <summary>
        ''' Maximum number of results to return.
        ''' </summary>
        Public Property MaxResults As Integer

        ''' <summary>
        ''' Boolean value indicating whether or not to return item counts.
        ''' </summary>
        Public Property ReturnItemCounts As Boolean = False
    End Class

    ''' <summary>
    ''' ID is a Guid here but an Integer on FunctionalRole, so the two role kinds cannot share ID
    ''' handling. Required on the enum LicenseType always passes, so the default LicenseTypes.None
    ''' is accepted. LicenseTypeName is read-only; change the type through LicenseType. Permissions
    ''' is Nothing until assigned, not an empty list.
    ''' </summary>
    Public Class SecurityRole
        ''' <summary>
        ''' ID of the security role.
        ''' </summary>
        <Editable(False)>
        Public Property ID As Guid

        ''' <summary>
        ''' Security role name.
        ''' </summary>
        <Editable(True)>
        <Required()>
        Public Property Name As String

        ''' <summary>
        ''' Date created.
        ''' </summary>
        <Editable(False)>
        Public Property CreatedDate As Date

        ''' <summary>
        ''' Date modified.
        ''' </summary>
        <Editable(False)>
        Public Property ModifiedDate As Date

        ''' <summary>
        ''' Number of users assigned to this security role.
        ''' </summary>
        <Editable(False)>
        Public Property UserCount As Integer

        ''' <summary>
        ''' ID of the security role.
        ''' </summary>
        <Editable(False)>
        Public Property AppID As Integer

        ''' <summary>
        ''' String List of permissions.
        ''' </summary>
        <Editable(True)>
        Public Property Permissions As IEnumerable(Of String)

        ''' <summary>
        ''' Enumeration of license type.
        ''' </summary>
        <Editable(True)>
        <Required()>
        Public Property LicenseType As LicenseTypes = LicenseTypes.None

        ''' <summary>
        ''' Name of License Type which is not editable.
        ''' </summary>
        <Editable(False)>
        Public Property LicenseTypeName As String

    End Class

    ''' <summary>
    ''' LicenseTypeID starts as Nothing, which is a different value from the -1 described on the
    ''' property. AppID starts at 0.
    ''' </summary>
    Public Class SecurityRoleSearch
        ''' <summary>
        ''' Name like
        ''' </summary>
        Public Property NameLike As String

        ''' <summary>
        ''' Optionally restrict to roles available for the give Application ID.
        ''' </summary>
        Public Property AppID As Integer = 0

        ''' <summary>
        ''' Optionally restrict to roles available for the given license type ID. If set to -1, no filter will be applied.
        ''' </summary>
        Public Property LicenseTypeID As Integer? = Nothing

    End Class

    ''' <summary>
    ''' Links one user to one functional role. ID is the key of this link, not FunctionalRoleID. The
    ''' name and rates are per-user copies that may differ from the FunctionalRole values, so read
    ''' them from here for this user. This class has no Editable or Required attributes.
    ''' </summary>
    Public Class UserFunctionalRole

        ''' <summary>
        ''' Id of the Role Name Association; i.e. link the functional role ID to the role name
        ''' </summary>
        Public Property ID As Integer

        ''' <summary>
        ''' Functional Role Id
        ''' </summary>
        Public Property FunctionalRoleID As Integer

        ''' <summary>
        ''' User Id
        ''' </summary>
        Public Property UID As Guid

        ''' <summary>
        ''' Name of the Functional Role assigned to User. This could be overidden.
        ''' </summary>
        Public Property FunctionalRoleName As String

        ''' <summary>
        ''' Standard Rate Assigned to User. This could be overidden.
        ''' </summary>
        Public Property StandardRate As Double

        ''' <summary>
        ''' Cost Rate Assigned to User. This could be overidden.
        ''' </summary>
        Public Property CostRate As Double

        ''' <summary>
        ''' Date created.
        ''' </summary>
        Public Property CreatedDate As Date

        ''' <summary>
        ''' Comments.
        ''' </summary>
        <DataType(DataType.MultilineText)>
        Public Property Comments As String

        ''' <summary>
        ''' Boolean value indicating whether or not to return the Primary Rate associated to the Functional Role Type
        ''' </summary>
        Public Property IsPrimary As Boolean

    End Class
End Namespace
