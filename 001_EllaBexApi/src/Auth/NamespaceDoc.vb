Namespace Auth

'''*****************************************************************************
''' <summary>
''' Models related to authentication.
''' </summary>
'''*****************************************************************************
Friend Class NamespaceDoc

End Class

End Namespace
