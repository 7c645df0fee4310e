' Describes one card on a board, with its scheduling, hours, points and owner, and the ids that
' tie it to a project, plan and list.
Imports System.ComponentModel.DataAnnotations

Namespace Boards
Public Class Card

#Region "Properties"
    Public Property Id As Int32

    Public Property Name As String

    Public Property Order As Int32

    <DataType(DataType.MultilineText)>
    Public Property Description As String

    Public Property PriorityId As Int32

    <DataType(DataType.Date)>
    Public Property StartDate As Date?

    <DataType(DataType.Date)>
    Public Property EndDate As Date?

    ''' <summary>
    ''' EstimatedHours and both dates are nullable, while RemainingHours, PercentComplete and the
    ''' point values are plain Double and default to 0.
    ''' </summary>
    Public Property EstimatedHours As Double?

    Public Property RemainingHours As Double

    Public Property PercentComplete As Double

    Public Property StoryPoints As Double

    Public Property ValuePoints As Double

    Public Property CssClass As String

    Public Property Version As String

    Public Property ProjectId As Int32

    Public Property PlanId As Int32

    Public Property ListId As Int32

    ''' <summary>
    ''' Holds a full Resource object rather than an id.
    ''' </summary>
    Public Property Owner As Resource

    Public Property AttachmentsCount As Int32

#End Region

End Class
End Namespace
