Namespace WorkflowEngine
''' <summary>
''' This class holds the information for an option in a workflow.
''' </summary>
Public Class [Option]
    ''' <summary>
    ''' The name of the option (i.e. Rejected)
    ''' </summary>
    Public Property Name As String
    ''' <summary>
    ''' The IDs of the exists from the to steps.
    ''' </summary>
    Public Property NextStepIDs As List(Of Guid)
    ''' <summary>
    ''' If true, the first edge with no specified condition will be used as the next step if this option is selected. A step is considered to have a condition if it has any TargetCondition specified.
    ''' </summary>
    Public Property AutomaticNextSteps As Boolean = False
    ''' <summary>
    ''' Used to establish the order of options when presented to the user. This is used to preserve the order in the original authoring session. If equal, the current option list order should be preserved.
    ''' </summary>
    Public Property Order As Double
End Class
End Namespace
