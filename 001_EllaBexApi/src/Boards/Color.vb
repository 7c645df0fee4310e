' Pairs a color name and label with a CSS class string.
Namespace Boards
Public Class Color

#Region "Properties"
    Public Property Name As String
    Public Property Label As String
    Public Property CssClass As String

#End Region

End Class
End Namespace
