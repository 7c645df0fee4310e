' Shapes one user account for the API: the constructor seeds most string properties with empty
' strings and sets a few numeric starting values, while DataAnnotations attributes record which
' properties are editable, which are required and how long each string may be. These attributes
' only take effect where a validator or binder reads them; the class itself enforces none of them.
' The one piece of real logic is the AlertEmail setter, which turns a null into an empty string
' and rewrites the separators. Properties the constructor leaves alone keep their type defaults:
' FirstName, LastName, PrimaryEmail and the other unseeded strings and lists start as Nothing.
Imports System.ComponentModel.DataAnnotations
Imports EllaBex.Api.Apps
Imports EllaBex.Api.CustomAttributes

Namespace Users
    Public Class User
        ''' <summary>
        ''' Only some strings are seeded here: FirstName, LastName, MiddleName, Salutation,
        ''' Nickname, the e-mail fields, ExternalID, AlternateID, AboutMe, the default names and the
        ''' IM fields stay Nothing, so code reading them on a fresh instance must allow for null.
        ''' </summary>
        Public Sub New()
            'initialize strings with empty string so tests don't have to deal with potential null values

            UserName = String.Empty
            SecurityRoleName = String.Empty
            SecurityRoleID = String.Empty

            ProfileImageFileName = String.Empty

            Company = String.Empty
            Title = String.Empty
            HomePhone = String.Empty
            PrimaryPhone = String.Empty
            WorkPhone = String.Empty
            Pager = String.Empty
            OtherPhone = String.Empty
            MobilePhone = String.Empty
            Fax = String.Empty
            WorkAddress = String.Empty
            WorkCity = String.Empty
            WorkState = String.Empty
            WorkZip = String.Empty
            WorkCountry = String.Empty
            HomeAddress = String.Empty
            HomeCity = String.Empty
            HomeState = String.Empty
            HomeZip = String.Empty
            HomeCountry = String.Empty
            ' WorkableHours starts at 8 rather than 0, and ResourcePoolID starts at -1 rather than
            ' the Integer default of 0, so a new instance is not indistinguishable from one whose
            ' pool ID was explicitly set to 0.
            DefaultRate = 0
            CostRate = 0
            WorkableHours = 8
            ReportsToUID = String.Empty
            ReportsToFullName = String.Empty
            ResourcePoolID = -1
            ResourcePoolName = String.Empty

            ' TZID starts at 0 even though the property is marked Required; see the note on the
            ' property for why that still passes validation.
            TZID = 0
            TZName = String.Empty

            AuthenticationUserName = String.Empty
            Gender = UserGender.NotAvailable

        End Sub
        <Editable(False)>
        Public Property UID As Guid
        <Editable(False)>
        Public Property BEID As Guid
        <Editable(False)>
        Public Property BEIDInt As Integer


        <Editable(True)>
        Public Property IsActive As Boolean
        ''' <summary>
        ''' StringLength only checks values that are not null, so a Nothing here passes the
        ''' 100-character limit; the constructor's empty string passes too.
        ''' </summary>
        <StringLength(100)>
        Public Property UserName As String
        <Editable(False)>
        Public Property FullName As String

        <Editable(True)>
        <Required>
        <StringLength(100)>
        Public Property FirstName As String
        <Editable(True)>
        <Required>
        <StringLength(100)>
        Public Property LastName As String
        <Editable(True)>
        <StringLength(30)>
        Public Property MiddleName As String
        ''' <summary>
        ''' Birthday is not seeded, so on a new instance it holds Date.MinValue rather than a
        ''' missing value.
        ''' </summary>
        <Editable(True)>
        <DataType(DataType.Date)>
        Public Property Birthday As Date

        <Editable(True)>
        <StringLength(30)>
        Public Property Salutation As String
        <Editable(True)>
        <StringLength(30)>
        Public Property Nickname As String


        <Editable(True)>
        Public Property DefaultAccountID As Integer
        <Editable(False)>
        Public Property DefaultAccountName As String

        <Editable(True)>
        <Required>
        <DataType(DataType.EmailAddress)>
        <StringLength(200)>
        Public Property PrimaryEmail As String
        <Editable(True)>
        <DataType(DataType.EmailAddress)>
        <StringLength(200)>
        Public Property AlternateEmail As String


        <Editable(True)>
        <StringLength(255)>
        Public Property ExternalID As String
        <Editable(True)>
        <StringLength(255)>
        Public Property AlternateID As String


        ''' <summary>
        ''' The list properties (Applications, Permissions, OrgApplications, GroupIDs, Attributes)
        ''' are never created by the constructor and are Nothing until assigned, so adding to them
        ''' on a new instance throws.
        ''' </summary>
        <Editable(True)>
        Public Property Applications As List(Of String)
        <Editable(False)>
        Public Property SecurityRoleName As String
        <Editable(True)>
        Public Property SecurityRoleID As String
        <Editable(False)>
        Public Property Permissions As List(Of String)
        <Editable(False)>
        Public Property OrgApplications As List(Of UserApplication)
        <Editable(False)>
        Public Property GroupIDs As List(Of Integer)
        <Editable(False)>
        Public Property ReferenceID As Integer


        ''' <summary>
        ''' Backing field for AlertEmail; the constructor never sets the property, so the getter
        ''' returns Nothing until the setter runs at least once.
        ''' </summary>
        Private mAlertEmail As String

        <Editable(True)>
        <DataType(DataType.EmailAddress)>
        <StringLength(200)>
        Public Property AlertEmail As String
            Get
                Return mAlertEmail
            End Get
            Set(ByVal value As String)
                ' Turning Nothing into an empty string keeps the Replace call below from throwing,
                ' so assigning Nothing stores an empty string rather than null.
                If value Is Nothing Then
                    value = String.Empty
                End If
                mAlertEmail = value.Replace(",", ";")
            End Set
        End Property

        <Editable(False)>
        Public Property ProfileImageFileName As String

        <Editable(True)>
        <StringLength(50)>
        Public Property Company As String
        <Editable(True)>
        <StringLength(100)>
        Public Property Title As String
        <Editable(True)>
        <StringLength(30)>
        <DataType(DataType.PhoneNumber)>
        Public Property HomePhone As String
        <Editable(True)>
        <StringLength(30)>
        <DataType(DataType.PhoneNumber)>
        Public Property PrimaryPhone As String
        <Editable(True)>
        <StringLength(30)>
        <DataType(DataType.PhoneNumber)>
        Public Property WorkPhone As String
        <Editable(True)>
        <StringLength(30)>
        <DataType(DataType.PhoneNumber)>
        Public Property Pager As String
        <Editable(True)>
        <StringLength(30)>
        <DataType(DataType.PhoneNumber)>
        Public Property OtherPhone As String
        <Editable(True)>
        <StringLength(30)>
        <DataType(DataType.PhoneNumber)>
        Public Property MobilePhone As String
        <Editable(True)>
        <StringLength(30)>
        <DataType(DataType.PhoneNumber)>
        Public Property Fax As String

        <Editable(True)>
        Public Property DefaultPriorityID As Integer
        <Editable(False)>
        Public Property DefaultPriorityName As String

        <Editable(True)>
        <DataType(DataType.MultilineText)>
        Public Property AboutMe As String

        <Editable(True)>
        <StringLength(100)>
        Public Property WorkAddress As String
        <Editable(True)>
        <StringLength(50)>
        Public Property WorkCity As String
        ''' <summary>
        ''' The limit is two characters; a longer state value fails StringLength validation, but it
        ''' is not trimmed here.
        ''' </summary>
        <Editable(True)>
        <StringLength(2)>
        Public Property WorkState As String
        <Editable(True)>
        <StringLength(10)>
        <DataType(DataType.PostalCode)>
        Public Property WorkZip As String
        <Editable(True)>
        <StringLength(50)>
        Public Property WorkCountry As String
        <Editable(True)>
        <StringLength(100)>
        Public Property HomeAddress As String
        <Editable(True)>
        <StringLength(50)>
        Public Property HomeCity As String
        <Editable(True)>
        <StringLength(2)>
        Public Property HomeState As String
        <Editable(True)>
        <StringLength(10)>
        <DataType(DataType.PostalCode)>
        Public Property HomeZip As String
        <Editable(True)>
        <StringLength(50)>
        Public Property HomeCountry As String

        <Editable(True)>
        <DataType(DataType.Currency)>
        Public Property DefaultRate As Double
        <Editable(True)>
        <DataType(DataType.Currency)>
        Public Property CostRate As Double


        <Editable(True)>
        Public Property IsEmployee As Boolean
        <Editable(True)>
        Public Property WorkableHours As Double

        <Editable(True)>
        Public Property IsCapacityManaged As Boolean

        ''' <summary>
        ''' Like Birthday, ReportTimeAfterDate and EndDate are not seeded and default to
        ''' Date.MinValue.
        ''' </summary>
        <Editable(True)>
        <DataType(DataType.Date)>
        Public Property ReportTimeAfterDate As Date
        <Editable(True)>
        <DataType(DataType.Date)>
        Public Property EndDate As Date

        <Editable(True)>
        Public Property ShouldReportTime As Boolean

        <Editable(True)>
        Public Property ReportsToUID As String
        <Editable(False)>
        Public Property ReportsToFullName As String
        <Editable(True)>
        Public Property ResourcePoolID As Integer
        <Editable(False)>
        Public Property ResourcePoolName As String

        ''' <summary>
        ''' RequiredAttribute only rejects null, and an Integer can never be null, so the
        ''' constructor's 0, or any other number, always satisfies this check.
        ''' </summary>
        <Editable(True)>
        <Required>
        Public Property TZID As Integer
        <Editable(False)>
        Public Property TZName As String

        <Editable(False)>
        Public Property TypeID As UserType


        <Editable(True)>
        Public Property AuthenticationUserName As String
        ''' <summary>
        ''' Being nullable, this stays Nothing when no provider is set, which is distinct from a
        ''' provider ID of 0; the constructor leaves it unset.
        ''' </summary>
        <Editable(True)>
        Public Property AuthenticationProviderID As Integer?


        <Editable(True)>
        Public Property Attributes As List(Of CustomAttribute)

        ''' <summary>
        ''' Seeded to UserGender.NotAvailable in the constructor rather than left at the enum's zero
        ''' value.
        ''' </summary>
        <Editable(True)>
        Public Property Gender As UserGender

        <Editable(True)>
        <StringLength(50)>
        Public Property IMProvider As String
        <Editable(True)>
        <StringLength(50)>
        Public Property IMHandle As String
    End Class
End Namespace
