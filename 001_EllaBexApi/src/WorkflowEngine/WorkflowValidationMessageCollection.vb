Namespace WorkflowEngine
  ''' <summary>
  ''' Typed collection of WorkflowValidationMessage, so each message can carry step IDs.
  ''' </summary>
  Public Class WorkflowValidationMessageCollection
    Inherits ValidationMessageCollectionBase(Of WorkflowValidationMessage)


    ''' <summary>
    ''' Instantiates a new instance of the WorkflowValidationMessageCollection class.
    ''' </summary>
    ''' <remarks>
    ''' This parameterless constructor is explicitly needed due to the creation of the
    ''' ValidationMessageCollectionBase class, so that documentation works correctly.
    ''' </remarks>
    Public Sub New()
      MyBase.New()
    End Sub
  End Class
End Namespace
