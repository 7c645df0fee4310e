' Describes one knowledge base category as a plain data object that can nest. ParentID and
' ParentName point up to a parent, and Subcategories holds child categories of the same type, so a
' tree of categories can be held in memory. Each property simply stores and returns its private
' field. DataAnnotations attributes mark which values callers may change and what validation
' applies. No constructor is declared, so Subcategories and every string start as Nothing and
' numbers start at zero.
Imports System.ComponentModel.DataAnnotations

Namespace KnowledgeBase
Public Class ArticleCategory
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
    ''' ParentID is a plain Integer, so a category whose parent was never set reads ParentID as 0.
    ''' </summary>
    <Editable(True)>
	Public Property ParentID As Integer
		Get
			Return _ParentID
		End Get
		Set(value As Integer)
			_ParentID = value
		End Set
	End Property
	Private _ParentID As Integer

    <Editable(False)>
  Public Property ParentName As String
        Get
            Return _ParentName
        End Get
        Set(value As String)
            _ParentName = value
        End Set
    End Property
  Private _ParentName As String

  ''' <summary>
  ''' Order is a Double and accepts fractions. Required never fails for it, since a value type is
  ''' never Nothing.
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

  ''' <summary>
  ''' For validators reading these attributes, Name must be non-empty and at most 100 characters.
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
    ''' This class does not fill Subcategories; it stays Nothing until assigned. A child added to
    ''' the list does not have its ParentID set by this class.
    ''' </summary>
    <Editable(False)>
    Public Property Subcategories As List(Of ArticleCategory)
		Get
			Return _Subcategories
		End Get
		Set(value As List(Of ArticleCategory))
			_Subcategories = value
		End Set
	End Property
	Private _Subcategories As List(Of ArticleCategory)

End Class
End Namespace
