''' <summary>
''' Validation results sorted into error, warning and info lists, each starting empty; the generic
''' base lets a subclass use a richer message type.
''' </summary>
Public Class ValidationMessage
    Public Property Message As String
    Public Property MemberNames As New List(Of String)
End Class

Public Class ValidationMessageCollection
    Inherits ValidationMessageCollectionBase(Of ValidationMessage)
End Class

Public Class ValidationMessageCollectionBase(Of TResult As ValidationMessage)
    Public Property Errors As New List(Of TResult)
    Public Property Warnings As New List(Of TResult)
    Public Property Info As New List(Of TResult)
End Class
