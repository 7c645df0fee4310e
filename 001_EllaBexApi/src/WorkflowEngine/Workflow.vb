' Carries a workflow's definition together with its state: Guid step IDs (the same type as
' Step.ID) for the begin and final steps, completion and approval status, current steps and
' check-out details.
Imports System.ComponentModel.DataAnnotations

Namespace WorkflowEngine
  Public Class Workflow
    Public Property ID As Integer
    Public Property Name As String
    <DataType(DataType.MultilineText)>
    Public Property Description As String
    Public Property TypeName As String
    Public Property BeginStepID As Guid
    Public Property FinalApprovalStepID As Guid
    Public Property FinalRejectionStepID As Guid
    Public Property IsComplete As Boolean
    Public Property CompletedDateUtc As Date?
    Public Property CreatedDateUtc As Date
    Public Property Status As WorkflowStatus = WorkflowStatus.None
    ''' <summary>
    ''' Starts as an empty list and can hold several step IDs at once, while Steps and Stages stay
    ''' Nothing until assigned.
    ''' </summary>
    Public Property CurrentStepIDs As List(Of Guid) = New List(Of Guid)
    Public Property Steps As List(Of [Step])
    Public Property Stages As List(Of Stage)
    Public Property IsCheckedOut As Boolean = False
    Public Property CheckedOutUid As Guid
    Public Property CheckedOutFullName As String
    Public Property EditorVersion As Guid = Guid.Empty
  End Class
End Namespace
