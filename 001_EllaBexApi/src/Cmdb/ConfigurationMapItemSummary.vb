' Counts of tickets and activities for one configuration item. It carries its own item ID, and
' every count defaults to zero when unset.
Namespace Cmdb
    Public Class ConfigurationMapItemSummary
        Public Property ConfigurationItemID As Integer

        Public Property RecentCreatedTicketCount As Integer

        Public Property RecentClosedTicketCount As Integer

        Public Property OpenTicketsCount As Integer

        Public Property RecentCompletedActivityCount As Integer

        Public Property CurrentActivityCount As Integer

        Public Property UpcomingActivityCount As Integer
    End Class
End Namespace
