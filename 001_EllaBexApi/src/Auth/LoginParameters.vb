' Holds login credentials, with both fields marked Required and Password marked DataType.Password.
Imports System.ComponentModel.DataAnnotations

Namespace Auth
Public Class LoginParameters

#Region "Properties"
    <Required()>
    <Display(Name:="Username")>
    Public Property UserName As String
    <Required()>
    <DataType(DataType.Password)>
    Public Property Password As String

#End Region

End Class

End Namespace
