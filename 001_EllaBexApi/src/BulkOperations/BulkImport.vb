' Describes a generic bulk import request and its per-item outcome. BulkImport pairs the items to
' import with ImportSettings, which hold field mappings and create/update switches. ItemResult
' reports each item's outcome.
Imports System.ComponentModel.DataAnnotations

Namespace BulkOperations
    Public Class BulkImport(Of T)
        ''' <summary>
        ''' Only Items gets a list here; Settings, and the Mappings inside it, stay Nothing until a
        ''' caller sets them.
        ''' </summary>
        Public Sub New()
            Me.Items = New List(Of T)
        End Sub
        Public Property Items As List(Of T)
        Public Property Settings As ImportSettings
    End Class

    ''' <summary>
    ''' Links a field identifier to a custom attribute ID, with a default value and a flag for
    ''' clearing on null.
    ''' </summary>
    Public Class FieldMapping
        Public Property FieldIdentifier As String

        Public Property CustomAttributeID As Integer

        Public Property [DefaultValue] As String

        Public Property ClearOnNull As Boolean
    End Class

    Public Class ImportSettings
        Public Property Mappings As List(Of FieldMapping)

        Public Property CreateItems As Boolean

        Public Property UpdateItems As Boolean
    End Class

    Public Class ItemResult
        ''' <summary>
        ''' A fresh result reads as Skipped with empty Errors and Warnings lists, so callers can add
        ''' messages without null checks.
        ''' </summary>
        Public Sub New()
            Me.Result = BulkOperations.ItemResultType.Skipped
            Me.Errors = New List(Of String)
            Me.Warnings = New List(Of String)
        End Sub

        Public Property ExternalID As String

        Public Property Result As ItemResultType

        Public Property Errors As List(Of String)

        Public Property Warnings As List(Of String)
    End Class

    Friend Class NamespaceDoc
        'Provides a place for us to document the namespace as a whole
    End Class
End Namespace
