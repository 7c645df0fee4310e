' Defines plain data classes for planning records, with no logic beyond storage. A must-inherit
' base holds the schedule, estimate, baseline, progress and creator fields. Plan extends it with
' check-out state, version, baseline selection and its own task list. PlanSearch carries the
' criteria used to look up plans.
Imports System.ComponentModel.DataAnnotations

Namespace Plans
Public MustInherit Class PlanTaskBase

#Region "Properties"
	Public Property ID() As Integer

	Public Property Title() As String

	''' <summary>
	''' The DataType attribute only hints that views render Description as multi-line text; it adds
	''' no validation.
	''' </summary>
	<DataType(DataType.MultilineText)>
	Public Property Description() As String

	Public Property StartDateUtc() As Date

	Public Property EndDateUtc() As Date

	Public Property Duration() As Integer

	Public Property DurationString() As String

	Public Property CompletedDate() As DateTime

	Public Property EstimatedHoursAtCompletion() As Double

	Public Property ProjectID() As Integer

	Public Property ProjectIDEncrypted() As String

	Public Property ProjectName() As String

	Public Property CreatedUID() As String


	Public Property CreatedFullName() As String

	Public Property CreatedDate() As DateTime

	Public Property EstimatedHours() As Double

	Public Property EstimatedHoursBaseline() As Double

	Public Property ActualHours() As Double

	Public Property PercentComplete() As Double

	Public Property StartDateBaselineUtc() As Date

	Public Property EndDateBaselineUtc() As Date

	Public Property StoryPoints() As Double

	Public Property ValuePoints() As Double

	Public Property RemainingHours() As Double

	Public Property PlanType() As Integer

	Public Property VarianceDays() As Integer
#End Region

End Class

Public Class Plan
	Inherits PlanTaskBase

    ''' <summary>
    ''' Only calls the base constructor, so every property, Tasks included, keeps its type's default
    ''' value.
    ''' </summary>
    Public Sub New()
        MyBase.new
    End Sub

#Region "Properties"

	Public Property TaskCount() As Integer

	Public Property MyTaskCount() As Integer

	Public Property IsCheckedOut() As Boolean


	Public Property CheckedOutDate() As DateTime


	Public Property CheckedOutUID() As String


	Public Property CheckedOutFullName() As String


	Public Property CheckedOutAppID() As String


	Public Property CurrentVersion() As Integer

	Public Property IsBaselined() As Boolean

	Public Property SelectedBaselineId() As Integer

	''' <summary>
	''' Stays Nothing until a caller assigns a list, because the constructor never creates one.
	''' </summary>
	Public Property Tasks() As List(Of Task)

	Public Property DraftID() As Integer

#End Region

End Class

Public Class PlanSearch

    ''' <summary>
    ''' NameLike starts empty rather than Nothing and IncludeEmpty starts True, while ProjectID
    ''' keeps its default of 0.
    ''' </summary>
    Public Sub New()
		NameLike = String.Empty
		IncludeEmpty = True
    End Sub

	Public Property NameLike() As String

	Public Property ProjectID() As Integer

	Public Property IncludeEmpty() As Boolean


End Class

End Namespace
