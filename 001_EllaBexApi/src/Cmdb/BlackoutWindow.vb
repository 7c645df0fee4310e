' Declares a schedule type whose only members come from its RecurringSchedule base.
Namespace Cmdb
    Public Class BlackoutWindow
        Inherits RecurringSchedule
    End Class
End Namespace
