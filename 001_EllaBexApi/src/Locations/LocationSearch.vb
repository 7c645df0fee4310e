' Search criteria for locations. The constructor fills in defaults for the name, active and return
' options, while the nullable room filters and the result cap stay Nothing.
Namespace Locations

Public Class LocationSearch

    Public Sub New()

        NameLike = ""
        IsActive = True
        ReturnItemCounts = False
        ReturnRooms = False

    End Sub

    Public Property NameLike As String
    Public Property IsActive As Boolean?
    Public Property IsRoomRequired As Boolean?
    Public Property RoomID As Integer?
    Public Property ReturnItemCounts As Boolean
    Public Property ReturnRooms As Boolean
    Public Property MaxResults As Integer?

End Class

End Namespace
