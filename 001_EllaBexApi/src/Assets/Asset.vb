' Holds one asset's data, with DataAnnotations marking which properties a caller may set and how
' they validate. Most writable foreign-key IDs sit beside a read-only name or label for the same
' record.
Imports System.ComponentModel.DataAnnotations

Namespace Assets
Public Class Asset
    <Editable(False)>
    Public Property ID As Integer

    ''' <summary>
    ''' Required on a non-nullable Integer is satisfied by the default 0, because the attribute
    ''' fails only for Nothing or empty strings.
    ''' </summary>
    <Editable(True), Required>
    Public Property ProductModelID As Integer

    <Editable(False)>
    Public Property ProductModelName As String

    <Editable(False)>
    Public Property ManufacturerID As Integer

    <Editable(False)>
    Public Property ManufacturerName As String

    <Editable(True), Required>
    Public Property SupplierID As Integer

    <Editable(False)>
    Public Property SupplierName As String

    <Editable(True), Required>
    Public Property StatusID As Integer

    <Editable(False)>
    Public Property StatusName As String

    ''' <summary>
    ''' LocationID and LocationRoomID are not Required, so 0 passes validation here.
    ''' </summary>
    <Editable(True)>
    Public Property LocationID As Integer

    <Editable(False)>
    Public Property LocationName As String

    <Editable(True)>
    Public Property LocationRoomID As Integer

    <Editable(False)>
    Public Property LocationRoomName As String

    ''' <summary>
    ''' Tag is optional but limited to 50 characters. SerialNumber below must be non-empty and at
    ''' most 100.
    ''' </summary>
    <Editable(True), StringLength(50)>
    Public Property Tag As String

    <Editable(True), Required, StringLength(100)>
    Public Property SerialNumber As String

    ''' <summary>
    ''' DataType only describes how the value is meant to be shown. It adds no range check to the
    ''' Double.
    ''' </summary>
    <Editable(True), DataType(DataType.Currency)>
    Public Property PurchaseCost As Double

    <Editable(True), DataType(DataType.Date)>
    Public Property AcquisitionDate As Date

    <Editable(True), DataType(DataType.Date)>
    Public Property ExpectedReplacementDate As Date

    ''' <summary>
    ''' Optional references start at Guid.Empty or 0, and their names at String.Empty, so a new
    ''' instance never holds Nothing here.
    ''' </summary>
    <Editable(True)>
    Public Property RequestingCustomerID As Guid = Guid.Empty

    <Editable(False)>
    Public Property RequestingCustomerName As String = String.Empty

    <Editable(True)>
    Public Property RequestingDepartmentID As Integer = 0

    <Editable(False)>
    Public Property RequestingDepartmentName As String = String.Empty

    <Editable(True)>
    Public Property OwningCustomerID As Guid = Guid.Empty

    <Editable(False)>
    Public Property OwningCustomerName As String = String.Empty

    <Editable(True)>
    Public Property OwningDepartmentID As Integer = 0

    <Editable(False)>
    Public Property OwningDepartmentName As String = String.Empty

    ''' <summary>
    ''' ParentID is paired with two read-only fields, a serial number and a tag, which mirror this
    ''' class's own SerialNumber and Tag.
    ''' </summary>
    <Editable(True)>
    Public Property ParentID As Integer = 0

    <Editable(False)>
    Public Property ParentSerialNumber As String = String.Empty

    <Editable(False)>
    Public Property ParentTag As String = String.Empty

    <Editable(True)>
    Public Property MaintenanceScheduleID As Integer

    <Editable(False)>
    Public Property MaintenanceScheduleName As String

    <Editable(False)>
    Public Property ConfigurationItemID As Integer

    ''' <summary>
    ''' Created and modified audit fields are all read-only.
    ''' </summary>
    <Editable(False)>
    Public Property CreatedDate As Date

    <Editable(False)>
    Public Property CreatedUid As Guid

    <Editable(False)>
    Public Property CreatedFullName As String = String.Empty

    <Editable(False)>
    Public Property ModifiedDate As Date

    <Editable(False)>
    Public Property ModifiedUid As Guid

    <Editable(False)>
    Public Property ModifiedFullName As String = String.Empty

    <Editable(True), StringLength(255)>
    Public Property ExternalID As String = String.Empty

    ''' <summary>
    ''' Attributes has no initializer, so it is Nothing until assigned. Attachments is read-only.
    ''' </summary>
    <Editable(True)>
    Public Property Attributes As IEnumerable(Of Global.EllaBex.Api.CustomAttributes.CustomAttribute)

    <Editable(False)>
    Public Property Attachments As IEnumerable(Of Global.EllaBex.Api.Attachments.Attachment)

    ''' <summary>
    ''' Uri is read-only and marked as a URL for display.
    ''' </summary>
    <Editable(False), DataType(DataType.Url)>
    Public Property Uri As String = String.Empty

End Class
End Namespace
