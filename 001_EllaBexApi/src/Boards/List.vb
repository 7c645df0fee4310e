' Describes one board list and the cards it holds, with its order, status type id, active flag and
' completion percentage.
Imports System.Collections.Generic
Imports System.ComponentModel.DataAnnotations

Namespace Boards
Public Class List

#Region "Properties"
    Public Property Id As Int32

    Public Property Title As String

    <DataType(DataType.MultilineText)>
    Public Property Description As String

    Public Property Order As Int32

    Public Property StatusTypeId As Int32

    Public Property Active As Boolean

    ''' <summary>
    ''' Nullable, unlike Card.PercentComplete, which is a Double.
    ''' </summary>
    Public Property PercentComplete As Int32?

    Public Property ProjectId As Int32

    Public Property Cards As New List(Of Card)

#End Region

End Class
End Namespace
