Namespace Users
    ''' <summary>
    ''' One group membership of a user. IsPrimary, IsManager and IsNotified are all False by
    ''' default, so a membership sent without these flags reads as False for all three.
    ''' </summary>
    Public Class UserGroup
        ''' <summary>
        ''' Gets or sets the ID of the group.
        ''' </summary>
        ''' <returns></returns>
        Public Property GroupID As Integer

        ''' <summary>
        ''' Gets or sets the name of the group
        ''' </summary>
        ''' <returns></returns>
        Public Property GroupName As String

        ''' <summary>
        ''' Gets or sets whether this group membership is the user's primary group.
        ''' </summary>
        ''' <returns></returns>
        Public Property IsPrimary As Boolean

        ''' <summary>
        ''' Gets or sets whether this user is a manager of the group
        ''' </summary>
        ''' <returns></returns>
        Public Property IsManager As Boolean = False

        ''' <summary>
        ''' Gets or sets whether this user is notified of activity on this group's tickets.
        ''' </summary>
        ''' <returns></returns>
        Public Property IsNotified As Boolean = False

    End Class
End Namespace
