' Defines a kind of relationship: forward and inverse wording, whether it marks an operational
' dependency, an active flag, and audit stamps. The two full-name strings default to empty; the
' descriptions start as Nothing.
Namespace Cmdb
    Public Class ConfigurationRelationshipType
        Public Property ID As Integer

        Public Property Description As String

        Public Property InverseDescription As String

        Public Property IsOperationalDependency As Boolean

        Public Property IsActive As Boolean

        Public Property CreatedDateUtc As Date

        Public Property CreatedUid As Guid

        Public Property CreatedFullName As String = String.Empty

        Public Property ModifiedDateUtc As Date

        Public Property ModifiedUid As Guid

        Public Property ModifiedFullName As String = String.Empty

    End Class
End Namespace
