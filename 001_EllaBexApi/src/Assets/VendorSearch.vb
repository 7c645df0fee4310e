' Holds vendor search criteria whose defaults give empty text, every Only flag False and an empty
' custom attribute list.
Imports System.Collections.Generic
Imports EllaBex.Api.CustomAttributes

Namespace Assets
Public Class VendorSearch

#Region "Properties"

    Public Property NameLike As String = String.Empty

    Public Property SearchText As String = String.Empty

    Public Property OnlyManufacturers As Boolean = False

    Public Property OnlySuppliers As Boolean = False

    Public Property OnlyContractProviders As Boolean = False

    ''' <summary>
    ''' Nullable, so Nothing is allowed, but it defaults to True.
    ''' </summary>
    Public Property IsActive As Boolean? = True

    Public Property CustomAttributes As New List(Of CustomAttributes.CustomAttribute)

#End Region

End Class
End Namespace
