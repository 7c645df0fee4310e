' Holds one knowledge base article as a plain data object: its content (subject, HTML body,
' summary), workflow state (status, review date, order, publish flags), permission flags, audit
' fields, owner, tags, attachments and a link. Each property stores and returns its private field
' with no added logic. DataAnnotations attributes mark which properties callers may change
' (Editable) and what validation applies (Required, StringLength, DataType). The class does not
' enforce these attributes itself.
Imports System.ComponentModel.DataAnnotations
Imports EllaBex.Api.Attachments

Namespace KnowledgeBase
Public Class Article
    ''' <summary>
    ''' Sets the defaults for a new article: NotSubmitted status, no review date, Order 1, and an
    ''' empty Uri rather than Nothing. Tags and Attachments are not created here and stay Nothing
    ''' until assigned.
    ''' </summary>
    Public Sub New()
        Me.Status = ArticleStatus.NotSubmitted
        Me.ReviewDateUtc = Nothing
        Me.Order = 1
        Me.Uri = String.Empty
    End Sub

    ''' <summary>
    ''' Editable(False) marks ID as not changeable by callers that honor the attribute. The setter
    ''' itself still accepts any value.
    ''' </summary>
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

    <Editable(True)>
    Public Property CategoryID As Integer
		Get
			Return _CategoryID
		End Get
		Set(value As Integer)
			_CategoryID = value
		End Set
	End Property
	Private _CategoryID As Integer

    ''' <summary>
    ''' CategoryName is marked non-editable while CategoryID above is editable, so a category change
    ''' is expressed through the ID alone.
    ''' </summary>
    <Editable(False)>
    Public Property CategoryName As String
		Get
			Return _CategoryName
		End Get
		Set(value As String)
			_CategoryName = value
		End Set
	End Property
	Private _CategoryName As String

    ''' <summary>
    ''' By default, Required rejects Nothing as well as empty or whitespace-only strings.
    ''' StringLength caps Subject at 1000 characters.
    ''' </summary>
    <Editable(True)>
    <Required()>
    <StringLength(1000)>
    Public Property Subject As String
		Get
			Return _Subject
		End Get
		Set(value As String)
			_Subject = value
		End Set
	End Property
	Private _Subject As String

    ''' <summary>
    ''' DataType.Html only labels Body as HTML for readers of the metadata; it does not check the
    ''' markup.
    ''' </summary>
    <Editable(True)>
    <Required()>
    <DataType(DataType.Html)>
    Public Property Body As String
		Get
			Return _Body
		End Get
		Set(value As String)
			_Body = value
		End Set
	End Property
	Private _Body As String

    <Editable(True)>
    <StringLength(500)>
    <DataType(DataType.MultilineText)>
    Public Property Summary As String
		Get
			Return _Summary
		End Get
		Set(value As String)
			_Summary = value
		End Set
	End Property
	Private _Summary As String

    ''' <summary>
    ''' Required on a non-nullable enum can never fail, since the value is never Nothing.
    ''' </summary>
    <Editable(True)>
    <Required()>
    Public Property Status As ArticleStatus
		Get
			Return _Status
		End Get
		Set(value As ArticleStatus)
			_Status = value
		End Set
    End Property
    Private _Status As ArticleStatus

    <Editable(True)>
    Public Property ReviewDateUtc As Date?
		Get
			Return _ReviewDateUtc
		End Get
		Set(value As Date?)
			_ReviewDateUtc = value
		End Set
	End Property
	Private _ReviewDateUtc As Date?

    ''' <summary>
    ''' Order is a Double, so fractional values such as 1.5 are allowed. As with Status, Required
    ''' never fails for this value type.
    ''' </summary>
    <Editable(True)>
    <Required>
    Public Property [Order] As Double
        Get
            Return _Order
        End Get
        Set(value As Double)
            _Order = value
        End Set
    End Property
    Private _Order As Double

    <Editable(True)>
    Public Property IsPublished As Boolean
		Get
			Return _IsPublished
		End Get
		Set(value As Boolean)
			_IsPublished = value
		End Set
	End Property
	Private _IsPublished As Boolean

    <Editable(True)>
    Public Property IsPublic As Boolean
		Get
			Return _IsPublic
		End Get
		Set(value As Boolean)
			_IsPublic = value
		End Set
	End Property
	Private _IsPublic As Boolean

    <Editable(True)>
    Public Property WhitelistGroups As Boolean
		Get
			Return _WhitelistGroups
		End Get
		Set(value As Boolean)
			_WhitelistGroups = value
		End Set
	End Property
	Private _WhitelistGroups As Boolean

    <Editable(True)>
    Public Property InheritPermissions As Boolean
		Get
			Return _InheritPermissions
		End Get
		Set(value As Boolean)
			_InheritPermissions = value
		End Set
	End Property
	Private _InheritPermissions As Boolean

    <Editable(True)>
    Public Property NotifyOwner As Boolean
		Get
			Return _NotifyOwner
		End Get
		Set(value As Boolean)
			_NotifyOwner = value
		End Set
	End Property
	Private _NotifyOwner As Boolean

    ''' <summary>
    ''' The Created and Modified fields are all marked non-editable. Unset dates hold Date.MinValue
    ''' and unset uids hold Guid.Empty.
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

    ''' <summary>
    ''' Only the owner's uid is marked editable; OwnerFullName below is not.
    ''' </summary>
    <Editable(True)>
    Public Property OwnerUid As Guid
		Get
			Return _OwnerUid
		End Get
		Set(value As Guid)
			_OwnerUid = value
		End Set
	End Property
	Private _OwnerUid As Guid

    <Editable(False)>
    Public Property OwnerFullName As String
		Get
			Return _OwnerFullName
		End Get
		Set(value As String)
			_OwnerFullName = value
		End Set
	End Property
	Private _OwnerFullName As String

    ''' <summary>
    ''' The getter returns the array itself, so changing an element through it changes the stored
    ''' tags.
    ''' </summary>
    <Editable(True)>
    Public Property Tags As String()
		Get
			Return _Tags
		End Get
		Set(value As String())
			_Tags = value
		End Set
	End Property
	Private _Tags As String()

    <Editable(False)>
    Public Property Attachments As List(Of Attachment)
		Get
			Return _Attachments
		End Get
		Set(value As List(Of Attachment))
			_Attachments = value
		End Set
	End Property
	Private _Attachments As List(Of Attachment)

    <Editable(False)>
    <DataType(DataType.Url)>
    Public Property Uri As String
		Get
			Return _Uri
		End Get
		Set(value As String)
			_Uri = value
		End Set
	End Property
	Private _Uri As String

End Class
End Namespace
