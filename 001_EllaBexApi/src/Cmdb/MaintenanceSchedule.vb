Namespace Cmdb

    ''' <summary>
    ''' Represents a configuration item cost profile maintenance schedule
    ''' </summary>
    Public Class MaintenanceSchedule
        Inherits RecurringSchedule

    End Class

End Namespace
