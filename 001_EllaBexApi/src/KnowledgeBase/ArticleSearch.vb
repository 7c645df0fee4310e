' Carries the filter values for an article search. The nullable filters start as Nothing, while
' the constructor sets Status to ArticleStatus.None, SearchText to an empty string, ReturnCount to
' 50 and IncludeArticleBodies to True.
Namespace KnowledgeBase
Public Class ArticleSearch
    Public Sub New()
        Me.Status = ArticleStatus.None
        Me.SearchText = String.Empty
        Me.ReturnCount = 50
        Me.IncludeArticleBodies = True
    End Sub

    Public Property Status As ArticleStatus
		Get
			Return _Status
		End Get
		Set(value As ArticleStatus)
			_Status = value
		End Set
	End Property
    Private _Status As ArticleStatus

    Public Property SearchText As String
        Get
            Return _SearchText
        End Get
        Set(value As String)
            _SearchText = value
        End Set
    End Property
    Private _SearchText As String

    Public Property CategoryID As Integer?
		Get
			Return _CategoryID
		End Get
		Set(value As Integer?)
			_CategoryID = value
		End Set
	End Property
	Private _CategoryID As Integer?

    Public Property IsPublished As Boolean?
		Get
			Return _IsPublished
		End Get
		Set(value As Boolean?)
			_IsPublished = value
		End Set
	End Property
	Private _IsPublished As Boolean?

    Public Property IsPublic As Boolean?
		Get
			Return _IsPublic
		End Get
		Set(value As Boolean?)
			_IsPublic = value
		End Set
	End Property
	Private _IsPublic As Boolean?

    ''' <summary>
    ''' AuthorUID is nullable, so an unset author reads as Nothing, which is distinct from a
    ''' Guid.Empty value.
    ''' </summary>
    Public Property AuthorUID As Guid?
		Get
			Return _AuthorUID
		End Get
		Set(value As Guid?)
			_AuthorUID = value
		End Set
	End Property
	Private _AuthorUID As Guid?

    ''' <summary>
    ''' ReturnCount is nullable, so a caller can set it back to Nothing after the constructor's 50.
    ''' </summary>
    Public Property ReturnCount As Integer?
        Get
            Return _ReturnCount
        End Get
        Set(value As Integer?)
            _ReturnCount = value
        End Set
    End Property
    Private _ReturnCount As Integer?

    ''' <summary>
    ''' A plain Boolean that the constructor sets to True, so a caller must set it to False
    ''' explicitly.
    ''' </summary>
    Public Property IncludeArticleBodies As Boolean
        Get
            Return _IncludeArticleBodies
        End Get
        Set(value As Boolean)
            _IncludeArticleBodies = value
        End Set
    End Property
    Private _IncludeArticleBodies As Boolean
End Class
End Namespace
