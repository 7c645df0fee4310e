' One recorded workflow history action, naming the person who took it, the action name, its date
' and any comments, which are shown as multi-line text.
Imports System.ComponentModel.DataAnnotations

Namespace WorkflowEngine
Public Class HistoryEntry
    Public Property ID As Integer
    Public Property ActionDateUtc As Date
    Public Property PersonUid As Guid
    Public Property PersonRefID As Integer
    Public Property PersonFirstName As String
    Public Property PersonLastName As String
    Public Property PersonFullName As String
    Public Property PersonProfileImageFileName As String
    Public Property ActionName As String
    <DataType(DataType.MultilineText)>
    Public Property Comments As String
End Class
End Namespace
