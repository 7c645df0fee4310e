' Plain data holder for a board's identity, description, card count, timestamps and owning
' project; the DataType attribute only hints that Description spans multiple lines.
Imports System.ComponentModel.DataAnnotations

Namespace Boards
    Public Class BoardInfo
        Public Property ID As Integer

        Public Property Name As String

        <DataType(DataType.MultilineText)>
        Public Property [Description] As String

        Public Property CardCount As Integer

        Public Property CreatedOn As Date

        Public Property ModifiedOn As Date

        Public Property ProjectID As Integer

        Public Property ProjectName As String
    End Class
End Namespace
