' Declares an empty class visible only inside this assembly's Tickets namespace.
Namespace Tickets
    Friend Class NamespaceDoc
    End Class
End Namespace
