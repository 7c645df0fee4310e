' Holds one resource's assignment to a task: its user ID, full name and percentage assigned.
Imports System.ComponentModel.DataAnnotations

Namespace Plans
Public Class TaskResource

#Region "Properties"

	Public Property ResourceUID() As String


	Public Property ResourceFullName() As String


	Public Property PercentAssignedWhole() As Double

#End Region

End Class
End Namespace
