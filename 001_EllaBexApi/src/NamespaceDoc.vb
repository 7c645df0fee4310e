''' <summary>
''' Contains classes for reading and manipulating data.
''' </summary>
Class NamespaceDoc
End Class
