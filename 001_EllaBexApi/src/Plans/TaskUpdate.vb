' Update payload for a plan task, grouping notification and comments with time-logging and
' progress fields.
Imports System.ComponentModel.DataAnnotations

Namespace Plans



Public Class TaskUpdate
    Public Property ProjectId As Integer
    Public Property PlanId As Integer
    Public Property TaskId As Integer
    Public Property Notify As String()
    Public Property Comments As String
    ''' <summary>
    ''' DataType(Date) only hints at date-only display; when unset, the value is Date.MinValue.
    ''' </summary>
    <DataType(DataType.Date)> Public Property CompletedDate As Date
    '  Time
    Public Property TimeTypeId As Integer
    Public Property HoursWorked As Double
    Public Property DateWorked As Date
    ' Progress
    Public Property PercentComplete As Double
    Public Property RemainingHours As Double
End Class

End Namespace
