' Bundles one central item with its relationships, the other items those relationships reference,
' and per-item summaries keyed by integer.
Namespace Cmdb
    Public Class ConfigurationMapData
        Public Property Item As ConfigurationItem

        Public Property Relationships As List(Of ConfigurationItemRelationship)

        Public Property ReferencedItems As List(Of ConfigurationItem)

        Public Property SummaryData As Dictionary(Of Integer, ConfigurationMapItemSummary)

        ''' <summary>
        ''' Creates all three collections so callers can add to them directly; Item itself stays
        ''' Nothing.
        ''' </summary>
        Public Sub New()
            Relationships = New List(Of ConfigurationItemRelationship)()
            ReferencedItems = New List(Of ConfigurationItem)()
            SummaryData = New Dictionary(Of Integer, ConfigurationMapItemSummary)()
        End Sub
    End Class
End Namespace
