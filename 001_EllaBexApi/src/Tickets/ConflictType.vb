Namespace Tickets
    ''' <summary>
    ''' Flags of the conflicts detected on a ticket task; None when no conflict was found.
    ''' </summary>
    <Flags()>
    Public Enum ConflictType
        None = 0
    End Enum
End Namespace
