Namespace ServiceCatalog
    ''' <summary>
    ''' Has no members; the comments below describe the ServiceCatalog namespace.
    ''' </summary>
    Friend Class NamespaceDoc
        'Service Catalog Categories are used to group together a set of services in a manner similar to folders on a file system. 
        'These categories are visible to the users when they are browsing the service catalog, and can help organize the list of services available to a user.
        'Only Tds™ administrators can alter the Service Catalog category tree.
    End Class
End Namespace
