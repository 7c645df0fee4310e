Namespace Locations

''' <summary>
''' Types that affect the Location entity
''' </summary>
Friend Class NamespaceDoc
End Class

End Namespace
