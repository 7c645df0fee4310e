Imports System.ComponentModel

Namespace WorkflowEngine
  ''' <summary>
  ''' Workflow Stage Status
  ''' </summary>
  Public Enum StageStatus
    ''' <summary>
    ''' None is 0, the value of an unset stage status.
    ''' </summary>
    None = 0
    Pending = 1

    <Description("In Process")>
    InProcess = 2
    Complete = 3
  End Enum
End Namespace
