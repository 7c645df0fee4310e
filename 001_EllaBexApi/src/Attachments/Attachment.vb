' Describes one attachment by its identifiers, creator and creation date, name, size, and two
' address strings marked with DataType.Url.
Imports System.ComponentModel.DataAnnotations

Namespace Attachments
Public Class Attachment
    Public Sub New()
    End Sub

#Region "Properties"
    Public Property ID As Guid

    Public Property AttachmentType As AttachmentType

    Public Property ItemID As Integer

    Public Property CreatedUid As Guid

    ''' <summary>
    ''' The name strings start empty rather than Nothing, while Uri and ContentUri have no default.
    ''' </summary>
    Public Property CreatedFullName As String = String.Empty

    Public Property CreatedDate As Date

    Public Property Name As String = String.Empty

    Public Property Size As Integer

    <DataType(DataType.Url)>
    Public Property Uri As String

    <DataType(DataType.Url)>
    Public Property ContentUri As String
#End Region
End Class
End Namespace
