' Plain data holders for a feed update together with its replies and likes. An ItemUpdate carries
' its replies, likes and participants as lists and holds no logic, so filling the members and
' keeping them consistent is left to the code that uses these classes.
Imports System.ComponentModel.DataAnnotations

Namespace Feed
Public Class ItemUpdate
    Public Property ID As Integer
    Public Property CreatedUid As Guid
    Public Property CreatedRefID As Integer
    Public Property CreatedFullName As String
    Public Property CreatedFirstName As String
    Public Property CreatedLastName As String
    Public Property CreatedByPicPath As String
    Public Property CreatedDate As Date
    Public Property LastUpdatedDate As Date
    Public Property ProjectID As Integer
    Public Property ProjectName As String
    Public Property PlanID As Integer
    Public Property PlanName As String
    Public Property ItemType As FeedItemType
    Public Property ItemID As Integer
    Public Property ItemTitle As String
    ''' <summary>
    ''' Nullable, so an update may have no reference identifier.
    ''' </summary>
    Public Property ReferenceID As Guid?
    <DataType(DataType.Html)>
    Public Property Body As String
    Public Property UpdateType As UpdateType
    Public Property NotifiedList As String
    Public Property IsPrivate As Boolean
    Public Property IsParent As Boolean

    ''' <summary>
    ''' Starts as an empty list; RepliesCount and LikesCount are separate values that nothing here
    ''' keeps in step with the lists.
    ''' </summary>
    Public Property Replies As New List(Of ItemUpdateReply)
    Public Property RepliesCount As Integer
    Public Property Likes As New List(Of ItemUpdateLike)
    Public Property ILike As Boolean
    Public Property LikesCount As Integer

    Public Property Participants As New List(Of Participant)

    <DataType(DataType.Html)>
    Public Property BreadcrumbsHtml As String

    Public Property HasAttachment As Boolean

End Class

Public Class ItemUpdateLike
    Public Property ID As Integer
    Public Property UserFullName As String
    Public Property Uid As Guid
End Class

Public Class ItemUpdateReply
    Public Property ID As Integer
    <DataType(DataType.Html)>
    Public Property Body As String
    Public Property CreatedUid As Guid
    ''' <summary>
    ''' Defaults to an empty string rather than Nothing when no name is set.
    ''' </summary>
    Public Property CreatedFullName As String = String.Empty
    Public Property CreatedDate As Date
End Class
End Namespace
