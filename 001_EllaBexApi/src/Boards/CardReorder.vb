' Names a list, a card and an Int32 index for reordering.
Namespace Boards
Public Class CardReorder

#Region "Properties"
    Public Property ListId As Int32

    Public Property CardId As Int32

    Public Property Index As Int32

#End Region

End Class
End Namespace
