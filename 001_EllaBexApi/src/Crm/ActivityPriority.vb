Namespace Crm

    ''' <summary>
    ''' Represents a Crm activity priority
    ''' </summary>
    Public Class ActivityPriority

        ''' <summary>
        ''' Gets or sets the activity priority ID
        ''' </summary>
        Public Property ID As Int32

        ''' <summary>
        ''' Gets or sets the activity priority name
        ''' </summary>
        Public Property Name As String

        ''' <summary>
        ''' Gets the date and time that this Crm activity priority was created
        ''' </summary>
        Public Property CreatedDate As DateTime

        ''' <summary>
        ''' Gets the date and time that this Crm activity priority was last modified
        ''' </summary>
        Public Property ModifiedDate As DateTime

        ''' <summary>
        ''' Gets or sets the count of activities associated with this priority
        ''' </summary>
        Public Property ActivityCount As Int32

    End Class

End Namespace
