Namespace Tickets

    ''' <summary>
    ''' Parameters for the PostFeedback method.
    ''' </summary>
    Public Class FeedbackTicketParameters
        ''' <summary>
        ''' Requestor's name.
        ''' </summary>
        Public Property RequestorName As String

        ''' <summary>
        ''' Requestor's email address.
        ''' </summary>
        Public Property RequestorEmail As String

        ''' <summary>
        ''' Rating for this company.
        ''' </summary>
        Public Property Rating As Integer

        ''' <summary>
        ''' Feedback comments.
        ''' </summary>
        Public Property Comments As String

        ''' <summary>
        ''' Company BEID.
        ''' </summary>
        Public Property Beid() As Guid

        ''' <summary>
        ''' Integer representation of BEID for easier access from client code.
        ''' </summary>
        Public Overloads Property BeidInt As Integer

        ''' <summary>
        ''' Unique key.
        ''' </summary>
        Public Overloads Property AuthKey As Guid

        ''' <summary>
        ''' Feedback Title.
        ''' </summary>
        Public Property Title As String

        ''' <summary>
        ''' Feedback Ticket Type ID.
        ''' </summary>
        Public Property TicketTypeID As Integer

        ''' <summary>
        ''' App ID for Feedback.
        ''' </summary>
        Public Property TicketAppID As Integer

    End Class

End Namespace
