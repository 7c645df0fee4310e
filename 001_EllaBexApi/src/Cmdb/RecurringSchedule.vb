Imports System.ComponentModel.DataAnnotations

Namespace Cmdb

    ''' <summary>
    ''' Represents a generic recurring schedule
    ''' </summary>
    Public MustInherit Class RecurringSchedule

        ''' <summary>
        ''' Gets or sets the maintenance schedule ID
        ''' </summary>
        Public Property ID As Int32

        ''' <summary>
        ''' Gets or sets the maintenance schedule name
        ''' </summary>
        Public Property Name As String

        ''' <summary>
        ''' Gets or sets the maintenance schedule description
        ''' </summary>
        <DataType(DataType.MultilineText)>
        Public Property Description As String

        ''' <summary>
        ''' Gets or sets the maintenance schedule time zone ID
        ''' </summary>
        Public Property TimeZoneID As Int32

        ''' <summary>
        ''' Gets or sets the maintenance schedule time zone name
        ''' </summary>
        Public Property TimeZoneName As String

        ''' <summary>
        ''' Gets or sets whether this maintenance schedule is active
        ''' </summary>
        Public Property IsActive As [Boolean]

        ''' <summary>
        ''' Gets the UTC date and time at which this maintenance schedule was created
        ''' </summary>
        Public Property CreatedDateUtc As Date

        ''' <summary>
        ''' Gets the UID of the user that created this maintenance schedule
        ''' </summary>
        Public Property CreatedUid As Guid

        ''' <summary>
        ''' Gets or sets the name of the user that created this maintenance schedule
        ''' </summary>
        Public Property CreatedFullName As String = String.Empty

        ''' <summary>
        ''' Gets the UTC date and time at which this maintenance schedule was last modified
        ''' </summary>
        Public Property ModifiedDateUtc As Date

        ''' <summary>
        ''' Gets the UID of the user that last modified this maintenance schedule
        ''' </summary>
        Public Property ModifiedUid As Guid

        ''' <summary>
        ''' Gets or sets the name of the user that last modified this maintenance schedule
        ''' </summary>
        Public Property ModifiedFullName As String = String.Empty

    End Class

End Namespace
