' Describes a resource by Guid uid, Int32 reference id, full and split names, email, picture path
' and permission strings.
Imports System.Collections.Generic
Imports System.ComponentModel.DataAnnotations

Namespace Boards
Public Class Resource

#Region "Properties"
    Public Property Uid As Guid

    Public Property ReferenceId As Int32

    Public Property Name As String

    Public Property FirstName As String

    Public Property LastName As String

    <DataType(DataType.EmailAddress)>
    Public Property Email As String

    Public Property ProfilePicturePath As String

    ''' <summary>
    ''' An IEnumerable with no default, so it is Nothing until set.
    ''' </summary>
    Public Property Permissions As IEnumerable(Of String)

#End Region

End Class
End Namespace
