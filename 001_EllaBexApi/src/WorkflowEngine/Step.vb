' Holds one workflow step as data: its Guid identity, text, stage number, UTC dates, result name,
' layout position, options, resources and history.
Imports System.ComponentModel.DataAnnotations
Imports EllaBex.Api.WorkflowEngine

Namespace WorkflowEngine
  Public Class [Step]
    Public Property ID As Guid
    Public Property Name As String
    ''' <summary>
    ''' Marks the text as multi-line for UI that reads data annotations.
    ''' </summary>
    <DataType(DataType.MultilineText)>
    Public Property Description As String
    Public Property TypeName As String
    Public Property TypeDescription As String
    Public Property StageID As Integer
    Public Property StartDateUtc As Date?
    Public Property EndDateUtc As Date?
    Public Property ResultName As String = Nothing
    ''' <summary>
    ''' Position, Options and Resources start as new instances, so they are never Nothing on a new
    ''' Step, while CurrentResources and History start as Nothing and need a check before use.
    ''' </summary>
    Public Property Position As New Position
    Public Property Options As New List(Of [Option])
    Public Property Resources As New List(Of ResourceItem)
    Public Property CurrentResources As List(Of ResourceItem) = Nothing
    Public Property History As List(Of HistoryEntry) = Nothing
  End Class
End Namespace
