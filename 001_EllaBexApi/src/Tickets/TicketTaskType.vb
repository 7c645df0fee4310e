' Kinds of ticket task, with Description attributes giving a spaced display name to each member
' except None.
Imports System.ComponentModel

Namespace Tickets
  Public Enum TicketTaskType
    None = 0

    <Description("Ticket Task")>
    TicketTask = 1

    <Description("Maintenance Activity")>
    MaintenanceActivity = 2

    <Description("Workflow Task")>
    WorkflowTask = 3
  End Enum
End Namespace
