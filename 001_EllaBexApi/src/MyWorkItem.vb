''' <summary>
''' Plain record of a work item's ID, component, item and UID string.
''' </summary>
Public Class MyWorkItem
    'Properties
    Public Property ID As Integer
    Public Property ComponentID As Integer
    Public Property ItemID As Integer
    Public Property UID As String
End Class
