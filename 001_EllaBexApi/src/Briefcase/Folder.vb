Imports System.ComponentModel.DataAnnotations

Namespace Briefcase
    ''' <summary>
    ''' Empty holder for namespace documentation. It has no members and is not Public.
    ''' </summary>
    Class NamespaceDoc
        'Namespace comments for documentation
    End Class
    
    ''' <summary>
    ''' The ID holds a GUID as a String. Folders nests recursively and starts as Nothing rather than
    ''' an empty list, so check it before iterating.
    ''' </summary>
    Public Class Folder
        ''' <summary>
        ''' Gets or sets the Id (GUID) of the folder
        ''' </summary>
        ''' <returns></returns>
        Public Property ID As String

        ''' <summary>
        ''' Gets or sets the name of the folder
        ''' </summary>
        ''' <returns></returns>
        Public Property Name As String

        ''' <summary>
        ''' Gets the subfolders of this folder
        ''' </summary>
        ''' <returns></returns>
        Public Property Folders As List(Of Folder)

        ''' <summary>
        ''' Gets the date and time that the folder was created
        ''' </summary>
        ''' <returns></returns>
        Public Property CreatedDate As DateTime

        ''' <summary>
        ''' Gets the URI path for this folder
        ''' </summary>
        ''' <returns></returns>
        <DataType(DataType.Url)>
        Public Property Uri As String
    End Class
End Namespace
