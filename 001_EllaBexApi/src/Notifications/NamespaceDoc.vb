Namespace Notifications
    ''' <summary>
    ''' Classes to work with notifications for the connected Member.
    ''' </summary>
    Class NamespaceDoc
    End Class
End Namespace
