Namespace Crm

    ''' <summary>
    ''' Represents a CRM email address
    ''' </summary>
    Public Class EmailAddress

        ''' <summary>
        ''' Gets or sets the email address
        ''' </summary>
        Public Property Address As String = String.Empty

        ''' <summary>
        ''' Gets or sets the email address display name
        ''' </summary>
        Public Property DisplayName As String = String.Empty

    End Class

End Namespace
