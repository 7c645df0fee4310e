' Data shape for one room within a location, with DataAnnotations attributes marking which fields
' callers may edit and the length limits that validation applies.
Imports System.ComponentModel.DataAnnotations
Imports Microsoft.VisualBasic


Namespace Locations

Public Class LocationRoom

    Public Sub New()

        ' Both counts start at -1 rather than 0 until they are set.
        AssetsCount = -1
        TicketsCount = -1

    End Sub

    <Editable(False)> Public Property ID As Integer
    <Editable(True), Required, StringLength(100)> Public Property Name As String
    <Editable(True), StringLength(255)> Public Property ExternalID As String
    <Editable(False)> Public Property AssetsCount As Integer
    <Editable(False)> Public Property TicketsCount As Integer
    <Editable(False)> Public Property CreatedDate As Date
    <Editable(False)> Public Property CreatedUID As Guid
    <Editable(False)> Public Property CreatedFullName As String

End Class

End Namespace
