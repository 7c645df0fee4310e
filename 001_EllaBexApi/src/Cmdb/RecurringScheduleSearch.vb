Namespace Cmdb

    ''' <summary>
    ''' Represents recurring schedule search parameters
    ''' </summary>
    Public MustInherit Class RecurringScheduleSearch

        ''' <summary>
        ''' Gets or sets whether active maintenance schedules are returned or inactive
        ''' maintenance schedules are returned (null for both)
        ''' </summary>
        Public Property IsActive As Boolean?

        ''' <summary>
        ''' Gets or sets schedule names like
        ''' </summary>
        Public Property NameLike As String

    End Class

End Namespace
