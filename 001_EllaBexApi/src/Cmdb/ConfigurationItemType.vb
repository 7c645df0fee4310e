Namespace Cmdb

    ''' <summary>
    ''' Represents a configuration item type
    ''' </summary>
    Public Class ConfigurationItemType

        ''' <summary>
        ''' Gets or sets the configuration item type ID
        ''' </summary>
        Public Property ID As Int32

        ''' <summary>
        ''' Gets or sets whether this configuration item type is system-defined
        ''' </summary>
        Public Property IsSystemDefined As [Boolean]

        ''' <summary>
        ''' Gets or sets the configuration item type name
        ''' </summary>
        Public Property Name As String

        ''' <summary>
        ''' Gets or sets whether this configuration item type is active
        ''' </summary>
        Public Property IsActive As [Boolean]

        ''' <summary>
        ''' Gets the UTC date and time at which this configuration item type was created
        ''' </summary>
        Public Property CreatedDateUtc As Date

        ''' <summary>
        ''' Gets the UID of the user that created this configuration item type
        ''' </summary>
        Public Property CreatedUid As Guid

        ''' <summary>
        ''' Gets or sets the name of the user that created this configuration item type
        ''' </summary>
        Public Property CreatedFullName As String = String.Empty

        ''' <summary>
        ''' Gets the UTC date and time at which this configuration item type was last modified
        ''' </summary>
        Public Property ModifiedDateUtc As Date

        ''' <summary>
        ''' Gets the UID of the user that last modified this configuration item type
        ''' </summary>
        Public Property ModifiedUid As Guid

        ''' <summary>
        ''' Gets or sets the name of the user that last modified this configuration item type
        ''' </summary>
        Public Property ModifiedFullName As String = String.Empty

    End Class

End Namespace
