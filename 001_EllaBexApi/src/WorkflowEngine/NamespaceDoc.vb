Namespace WorkflowEngine
    ''' <summary>
    ''' Contains classes for the work flow engine components.
    ''' </summary>
    Class NamespaceDoc
    End Class
End Namespace
