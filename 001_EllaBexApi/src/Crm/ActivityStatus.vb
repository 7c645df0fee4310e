Namespace Crm

    ''' <summary>
    ''' Represents a Crm activity status
    ''' </summary>
    Public Class ActivityStatus

        ''' <summary>
        ''' Gets or sets the activity status ID
        ''' </summary>
        Public Property ID As Int32

        ''' <summary>
        ''' Gets or sets the activity status name
        ''' </summary>
        Public Property Name As String

        ''' <summary>
        ''' Gets the date and time that this Crm activity status was created
        ''' </summary>
        Public Property CreatedDate As DateTime

        ''' <summary>
        ''' Gets the date and time that this Crm activity status was last modified
        ''' </summary>
        Public Property ModifiedDate As DateTime

    End Class

End Namespace
