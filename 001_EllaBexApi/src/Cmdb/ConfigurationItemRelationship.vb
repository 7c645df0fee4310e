' Directed link between a parent and a child configuration item. It copies each end's name and
' type, and carries the relationship's forward and inverse wording and dependency flag, which
' match the fields of ConfigurationRelationshipType.
Namespace Cmdb
    Public Class ConfigurationItemRelationship
        Public Property ID As Integer

        Public Property ParentID As Integer

        Public Property ParentName As String

        Public Property ParentTypeID As Integer

        Public Property ParentTypeName As String

        Public Property ChildID As Integer

        Public Property ChildName As String

        Public Property ChildTypeID As Integer

        Public Property ChildTypeName As String

        Public Property IsSystemMaintained As Boolean

        Public Property Description As String

        Public Property InverseDescription As String

        Public Property IsOperationalDependency As Boolean

        Public Property CreatedDateUtc As Date

        Public Property CreatedUID As Guid

        ''' <summary>
        ''' Only this string defaults to empty; the names and descriptions stay Nothing until set.
        ''' </summary>
        Public Property CreatedFullName As String = String.Empty
    End Class
End Namespace
