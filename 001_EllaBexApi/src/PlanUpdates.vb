' Bundles a plan update's outcome: a Plans.Task, a task list, a success flag, an error ID and a
' message.
Imports EllaBex.Api.Plans

Public Class PlanUpdates

#Region "Properties"

	Public Property Plan() As Plans.Task


	Public Property Tasks() As List(Of Plans.Task)

	Public Property Succeeded() As Boolean


	Public Property ErrorID() As Integer


	Public Property Message() As String

#End Region

End Class
