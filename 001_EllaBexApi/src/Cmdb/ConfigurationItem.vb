' Data model for a configuration item. Editable(True) marks the fields a caller may set: Name,
' TypeID, maintenance schedule, active flag, ExternalID and attributes. Editable(False) marks the
' fields that are read back, such as type and schedule names, audit stamps and Uri. Most read-only
' strings start as String.Empty, so they are not Nothing before being filled.
Imports System.ComponentModel.DataAnnotations
Imports System.Diagnostics.CodeAnalysis
Imports EllaBex.Api.CustomAttributes

Namespace Cmdb
    Public Class ConfigurationItem
        <Editable(False)>
        Public Property ID As Integer

        <Editable(False)>
        Public Property IsSystemMaintained As Boolean

        <Editable(False)>
        Public Property BackingItemID As Integer

        <Editable(False)>
        Public Property BackingItemType As BackingItemType

        ''' <summary>
        ''' Validation rejects an empty Name or one longer than 500 characters.
        ''' </summary>
        <Editable(True)>
        <Required>
        <StringLength(500)>
        Public Property Name As String

        <Editable(True)>
        <Required>
        Public Property TypeID As Integer

        <Editable(False)>
        Public Property TypeName As String = String.Empty

        <Editable(True)>
        Public Property MaintenanceScheduleID As Integer

        <Editable(False)>
        Public Property MaintenanceScheduleName As String

        ''' <summary>
        ''' New items start active unless a caller clears this.
        ''' </summary>
        <Editable(True)>
        Public Property IsActive As Boolean = True

        <Editable(False)>
        Public Property CreatedDateUtc As Date

        <Editable(False)>
        Public Property CreatedUid As Guid

        <Editable(False)>
        Public Property CreatedFullName As String = String.Empty

        <Editable(False)>
        Public Property ModifiedDateUtc As Date

        <Editable(False)>
        Public Property ModifiedUid As Guid

        <Editable(False)>
        Public Property ModifiedFullName As String = String.Empty

        ''' <summary>
        ''' Caps the external key at 255 characters. It defaults to empty, so it is never Nothing
        ''' unless set so.
        ''' </summary>
        <Editable(True)>
        <StringLength(255)>
        Public Property ExternalID As String = String.Empty

        ''' <summary>
        ''' Has no initializer, so it is Nothing until assigned, unlike the string fields around it.
        ''' </summary>
        <Editable(True)>
        Public Property Attributes As IEnumerable(Of CustomAttribute)

        <Editable(False)>
        <DataType(DataType.Url)>
        Public Property Uri As String = String.Empty

    End Class
End Namespace
