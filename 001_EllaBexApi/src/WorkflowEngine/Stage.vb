' A named, ordered stage whose Status starts as StageStatus.None until set.
Imports System.ComponentModel.DataAnnotations

Namespace WorkflowEngine
Public Class Stage
    Public Property ID As Integer
    Public Property Name As String
    <DataType(DataType.MultilineText)>
    Public Property Description As String
    Public Property Order As Integer
    Public Property Status As StageStatus = StageStatus.None
End Class
End Namespace
