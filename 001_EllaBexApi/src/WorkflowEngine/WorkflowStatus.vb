Namespace WorkflowEngine
  ''' <summary>
  ''' Workflow design statuses
  ''' </summary>
  Public Enum WorkflowStatus
    ''' <summary>
    ''' None = 0 is also the default Workflow.Status.
    ''' </summary>
    None = 0
    Approved = 1
    Rejected = 2
  End Enum
End Namespace
