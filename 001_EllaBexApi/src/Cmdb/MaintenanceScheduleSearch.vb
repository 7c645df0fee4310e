Namespace Cmdb

    ''' <summary>
    ''' Represents configuration item maintenace schedule search parameters
    ''' </summary>
    Public Class MaintenanceScheduleSearch
        Inherits RecurringScheduleSearch

    End Class

End Namespace
