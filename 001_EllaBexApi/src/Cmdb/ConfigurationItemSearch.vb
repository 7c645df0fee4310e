Imports System.Collections.Generic
Imports EllaBex.Api.CustomAttributes

Namespace Cmdb

    ''' <summary>
    ''' Represents configuration item search parameters that define or refine the items to fetch
    ''' </summary>
    Public Class ConfigurationItemSearch

        ''' <summary>
        ''' Gets or sets configuration item names like
        ''' </summary>
        Public Property NameLike As String

        ''' <summary>
        ''' Gets or sets whether to fetch active/inactive configuration items. Note that
        ''' active/inactive is the logical opposite of deleted/not-deleted, so setting this
        ''' property to true will fetch active (not deleted) configuration items, while setting
        ''' false will fetch inactive (deleted) configuration items. Set to null to fetch both
        ''' active and inactive configuration items.
        ''' </summary>
        Public Property IsActive As [Boolean]?

        ''' <summary>
        ''' Gets or sets the IDs of the configuration item types to fetch
        ''' </summary>
        Public Property TypeIDs As Int32()

        ''' <summary>
        ''' Gets or sets the IDs of the recurring maintenance schedules to filter configuration
        ''' items by
        ''' </summary>
        Public Property MaintenanceScheduleIDs As Int32()

        ''' <summary>
        ''' Gets or sets the configuration item custom attributes to filter on
        ''' </summary>
        Public Property CustomAttributes As List(Of CustomAttribute)

    End Class

End Namespace
