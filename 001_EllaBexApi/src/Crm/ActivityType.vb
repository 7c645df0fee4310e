Namespace Crm

    ''' <summary>
    ''' Represents a Crm activity type
    ''' </summary>
    Public Class ActivityType

        ''' <summary>
        ''' Gets or sets the activity type ID
        ''' </summary>
        Public Property ID As Int32

        ''' <summary>
        ''' Gets or sets the activity type name
        ''' </summary>
        Public Property Name As String

        ''' <summary>
        ''' Gets the date and time that this Crm activity type was created
        ''' </summary>
        Public Property CreatedDate As DateTime

        ''' <summary>
        ''' Gets the date and time that this Crm activity type was last modified
        ''' </summary>
        Public Property ModifiedDate As DateTime

    End Class

End Namespace
