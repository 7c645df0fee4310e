Imports System.Runtime.CompilerServices

Namespace Assets

    ''' <summary>
    ''' Assets contains extension methods and DTO types for working with Assets and Asset Statuses
    ''' (to be supplemented in the future with other objects related to Assets).
    ''' </summary>
    Friend Class NamespaceDoc

    End Class

End Namespace
