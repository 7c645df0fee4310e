Namespace Feed
    ''' <summary>
    ''' Classes used to read and request data. There is a Feed section that contains the classes to read and post feed updates for an item. There is an Item section that contains the classes used to create and update an existing Request Item or Task.
    ''' </summary>
    Class NamespaceDoc
    End Class
End Namespace
