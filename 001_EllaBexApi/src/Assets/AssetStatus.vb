Imports System.ComponentModel.DataAnnotations

Namespace Assets

    ''' <summary>
    ''' Describes the DTO for Asset Status
    ''' </summary>
    ''' <remarks>
    ''' Client applications may choose to use this model as it is, or define
    ''' a compatible object that contains a subset of these fields.
    ''' </remarks>
    Public Class AssetStatus

        ''' <summary>
        ''' The internal ID of the asset status. 
        ''' </summary>
        ''' <remarks>
        ''' This is only applicable for requests that target an existing object.
        ''' For GET/POST/PUT to create a new object, set to 0.
        ''' </remarks>
        Public Property ID As Integer

        ''' <summary>
        ''' The name of the asset status.
        ''' </summary>
        Public Property Name As String

        ''' <summary>
        ''' A description of the asset status.
        ''' </summary>
        <DataType(DataType.MultilineText)>
        Public Property Description As String

        ''' <summary>
        ''' A value used to put statuses in a specified order in the UI.
        ''' Statuses with lower values appear before those with higher values.
        ''' </summary>
        Public Property [Order] As Double = 0

        ''' <summary>
        ''' An indicator whether the status is active.
        ''' </summary>
        Public Property IsActive As Boolean

        ''' <summary>
        ''' An indicator whether assets that have this status are out of service.
        ''' </summary>
        Public Property IsOutOfService As Boolean

        ''' <summary>
        ''' The UTC time stamp of when the status was created.
        ''' </summary>
        Public Property CreatedDate As Date

        ''' <summary>
        ''' The UUID of the user who created the status.
        ''' </summary>
        Public Property CreatedUid As Guid

        ''' <summary>
        ''' The full name (as Firstname Space Lastname) of who created the status.
        ''' </summary>
        Public Property CreatedFullName As String = String.Empty

        ''' <summary>
        ''' The UTC time stamp of when the status was last updated.
        ''' </summary>
        Public Property ModifiedDate As Date

        ''' <summary>
        ''' The UUID of the user who last modified the status.
        ''' </summary>
        Public Property ModifiedUid As Guid

        ''' <summary>
        ''' The full name (as Firstname Space Lastname) of who last modified the status.
        ''' </summary>
        Public Property ModifiedFullName As String = String.Empty

    End Class

End Namespace
