' Declares an empty, Friend-only class in the KnowledgeBase namespace.
Namespace KnowledgeBase
    Friend Class NamespaceDoc

    End Class
End Namespace
