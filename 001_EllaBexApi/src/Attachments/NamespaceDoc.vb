Namespace Attachments

'''*****************************************************************************
''' <summary>
''' Models related to attachments.
''' </summary>
'''*****************************************************************************
Friend Class NamespaceDoc

End Class

End Namespace
