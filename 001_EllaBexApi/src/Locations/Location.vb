' Describes one location as a plain data object. It holds a name, description, external ID, active
' flag, postal address fields, a room requirement flag, related counts, a rooms list and audit
' fields. Each property stores and returns its private field without added logic. DataAnnotations
' attributes mark which values callers may change and set string length caps for validators that
' read them. The constructor sets the three counts to -1 and the two audit name strings to empty,
' so an unfilled count reads -1 rather than 0.
Imports System.ComponentModel.DataAnnotations

Namespace Locations
Public Class Location
    ''' <summary>
    ''' Rooms is not created here and stays Nothing. Every other string except the two audit names
    ''' also stays Nothing.
    ''' </summary>
    Public Sub New()
        Me.AssetsCount = -1
        Me.TicketsCount = -1
        Me.RoomsCount = -1
        Me.CreatedFullName = String.Empty
        Me.ModifiedFullName = String.Empty
    End Sub


    <Editable(False)>
	Public Property ID As Integer
		Get
			Return _ID
		End Get
		Set(value As Integer)
			_ID = value
		End Set
	End Property
    Private _ID As Integer

    ''' <summary>
    ''' Name must be non-empty and is capped at 100 characters. The other strings below carry only
    ''' length caps.
    ''' </summary>
    <Editable(True)>
    <Required>
    <StringLength(100)>
    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(value As String)
            _Name = value
        End Set
    End Property
    Private _Name As String

    <Editable(True)>
    <StringLength(1000)>
    <DataType(DataType.MultilineText)>
    Public Property Description As String
        Get
            Return _Description
        End Get
        Set(value As String)
            _Description = value
        End Set
    End Property
    Private _Description As String

    <Editable(True)>
    <StringLength(255)>
    Public Property ExternalID As String
        Get
            Return _ExternalID
        End Get
        Set(value As String)
            _ExternalID = value
        End Set
    End Property
    Private _ExternalID As String

    <Editable(True)>
    Public Property IsActive As Boolean
		Get
			Return _IsActive
		End Get
		Set(value As Boolean)
			_IsActive = value
		End Set
	End Property
	Private _IsActive As Boolean

    <Editable(True)>
    <StringLength(100)>
    Public Property Address As String
        Get
            Return _Address
        End Get
        Set(value As String)
            _Address = value
        End Set
    End Property
    Private _Address As String

    <Editable(True)>
    <StringLength(50)>
    Public Property City As String
        Get
            Return _City
        End Get
        Set(value As String)
            _City = value
        End Set
    End Property
    Private _City As String

    ''' <summary>
    ''' State is capped at 2 characters, so a two-letter code fits but a longer value fails length
    ''' validation.
    ''' </summary>
    <Editable(True)>
    <StringLength(2)>
    Public Property State As String
        Get
            Return _State
        End Get
        Set(value As String)
            _State = value
        End Set
    End Property
    Private _State As String

    ''' <summary>
    ''' Up to 10 characters are allowed, enough for a form like 12345-6789. DataType.PostalCode only
    ''' labels the value and checks no format.
    ''' </summary>
    <Editable(True)>
    <StringLength(10)>
    <DataType(DataType.PostalCode)>
    Public Property PostalCode As String
        Get
            Return _PostalCode
        End Get
        Set(value As String)
            _PostalCode = value
        End Set
    End Property
    Private _PostalCode As String

    <Editable(True)>
    <StringLength(50)>
    Public Property Country As String
        Get
            Return _Country
        End Get
        Set(value As String)
            _Country = value
        End Set
    End Property
    Private _Country As String

    <Editable(True)>
    Public Property IsRoomRequired As Boolean
		Get
			Return _IsRoomRequired
		End Get
		Set(value As Boolean)
			_IsRoomRequired = value
		End Set
	End Property
	Private _IsRoomRequired As Boolean

    ''' <summary>
    ''' A negative value here is the constructor's -1, not a real count. Summing it unchecked, e.g.
    ''' -1 + 4, gives 3 instead of 4.
    ''' </summary>
    <Editable(False)>
    Public Property AssetsCount As Integer
        Get
            Return _AssetsCount
        End Get
        Set(value As Integer)
            _AssetsCount = value
        End Set
    End Property
    Private _AssetsCount As Integer

    <Editable(False)>
    Public Property TicketsCount As Integer
        Get
            Return _TicketsCount
        End Get
        Set(value As Integer)
            _TicketsCount = value
        End Set
    End Property
    Private _TicketsCount As Integer

    <Editable(False)>
    Public Property RoomsCount As Integer
        Get
            Return _RoomsCount
        End Get
        Set(value As Integer)
            _RoomsCount = value
        End Set
    End Property
    Private _RoomsCount As Integer

    ''' <summary>
    ''' Rooms is separate from RoomsCount: nothing in this class keeps RoomsCount equal to
    ''' Rooms.Count, and Rooms stays Nothing until assigned.
    ''' </summary>
    <Editable(False)>
    Public Property Rooms As List(Of LocationRoom)
		Get
			Return _Rooms
		End Get
		Set(value As List(Of LocationRoom))
			_Rooms = value
		End Set
	End Property
	Private _Rooms As List(Of LocationRoom)

    ''' <summary>
    ''' The audit fields below are all marked non-editable. Unset dates hold Date.MinValue and unset
    ''' uids hold Guid.Empty, while the name strings start empty.
    ''' </summary>
    <Editable(False)>
    Public Property CreatedDate As Date
		Get
			Return _CreatedDate
		End Get
		Set(value As Date)
			_CreatedDate = value
		End Set
	End Property
	Private _CreatedDate As Date

    <Editable(False)>
    Public Property CreatedUid As Guid
		Get
			Return _CreatedUid
		End Get
		Set(value As Guid)
			_CreatedUid = value
		End Set
	End Property
	Private _CreatedUid As Guid

    <Editable(False)>
    Public Property CreatedFullName As String
        Get
            Return _CreatedFullName
        End Get
        Set(value As String)
            _CreatedFullName = value
        End Set
    End Property
    Private _CreatedFullName As String

    <Editable(False)>
    Public Property ModifiedDate As Date
		Get
			Return _ModifiedDate
		End Get
		Set(value As Date)
			_ModifiedDate = value
		End Set
	End Property
	Private _ModifiedDate As Date

    <Editable(False)>
    Public Property ModifiedUid As Guid
		Get
			Return _ModifiedUid
		End Get
		Set(value As Guid)
			_ModifiedUid = value
		End Set
	End Property
	Private _ModifiedUid As Guid

    <Editable(False)>
    Public Property ModifiedFullName As String
        Get
            Return _ModifiedFullName
        End Get
        Set(value As String)
            _ModifiedFullName = value
        End Set
    End Property
    Private _ModifiedFullName As String

End Class
End Namespace
