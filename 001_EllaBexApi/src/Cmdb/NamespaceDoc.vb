Namespace Cmdb

    ''' <summary>
    ''' Contains classes related to the Configuration Management Database integration module
    ''' </summary>
    Friend Class NamespaceDoc

    End Class

End Namespace
