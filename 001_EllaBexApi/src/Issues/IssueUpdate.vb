' Carries the values posted with one update to an issue: the target project and issue, a new
' status, comments, custom attribute values, users to notify and time-entry fields.
Imports EllaBex.Api.CustomAttributes
Imports System.ComponentModel.DataAnnotations

Namespace Issues
Public Class IssueUpdate
    Public Property ProjectId As Integer
    Public Property IssueId As Integer
    Public Property StatusID As Integer
    Public Property Notify As String()
    <DataType(DataType.MultilineText)>
    Public Property Comments As String
    Public Property Attributes As IEnumerable(Of CustomAttribute)
    <DataType(DataType.Date)>
    Public Property TimeEntryDate As Date
    Public Property HoursWorked As Double
    Public Property TimeTypeId As Integer
End Class
End Namespace
