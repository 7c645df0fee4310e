Imports System.ComponentModel.DataAnnotations
Imports EllaBex.Api.CustomAttributes

Namespace Assets
    ''' <summary>
    ''' Describes the DTO for Asset Vendor
    ''' </summary>
    ''' <remarks>
    ''' Client applications may choose to use this model as it is, or define
    ''' a compatible object that contains a subset of these fields.
    ''' </remarks>
    Public Class Vendor

        ''' <summary>
        ''' The internal ID of the vendor. 
        ''' </summary>
        ''' <remarks>
        ''' This is only applicable for requests that target an existing object.
        ''' For GET/POST/PUT to create a new object, set to 0.
        ''' </remarks>
        Public Property ID As Integer

        ''' <summary>
        ''' The name of the vendor.
        ''' </summary>
        Public Property Name As String

        ''' <summary>
        ''' A description of the vendor.
        ''' </summary>
        <DataType(DataType.MultilineText)>
        Public Property Description As String

        ''' <summary>
        ''' Indicator whether the vendor is active.
        ''' </summary>
        Public Property IsActive As Boolean

        ''' <summary>
        ''' The Vendor's account number.
        ''' </summary>
        Public Property AccountNumber As String

        ''' <summary>
        ''' An indicator whether the organization is a contract provider for some assets.
        ''' </summary>
        Public Property IsContractProvider As Boolean

        ''' <summary>
        ''' An indicator whether the organization is a manufacturer of some assets.
        ''' </summary>
        Public Property IsManufacturer As Boolean

        ''' <summary>
        ''' An indicator whether the organization is an asset supplier.
        ''' </summary>
        Public Property IsSupplier As Boolean


        ''' <summary>
        ''' The number of Contracts that reference or are provided by this vendor.
        ''' </summary>
        ''' <remarks>Only provided by the GET-single vendor response</remarks>
        Public Property ContractsCount As Integer = -1

        ''' <summary>
        ''' The number of Product Models that reference this vendor as a manufacturer.
        ''' </summary>
        ''' <remarks>Only provided by the GET-single vendor response</remarks>
        Public Property ProductModelsCount As Integer = -1

        ''' <summary>
        ''' The number of Assets that reference this vendor as a supplier.
        ''' </summary>
        ''' <remarks>Only provided by the GET-single vendor response</remarks>
        Public Property AssetsSuppliedCount As Integer = -1

        ''' <summary>
        ''' Custom attributes for the Vendor.
        ''' </summary>
        Public Property Attributes As IEnumerable(Of CustomAttribute)

        ''' <summary>
        ''' The UTC time stamp of when the vendor was created.
        ''' </summary>
        Public Property CreatedDate As Date

        ''' <summary>
        ''' The UUID of the user who created the vendor.
        ''' </summary>
        Public Property CreatedUid As Guid

        ''' <summary>
        ''' The full name (as Firstname Space Lastname) of who created the vendor.
        ''' </summary>
        Public Property CreatedFullName As String = String.Empty

        ''' <summary>
        ''' The UTC time stamp of when the vendor was last updated.
        ''' </summary>
        Public Property ModifiedDate As Date

        ''' <summary>
        ''' The UUID of the user who last modified the vendor.
        ''' </summary>
        Public Property ModifiedUid As Guid

        ''' <summary>
        ''' The full name (as Firstname Space Lastname) of who last modified the vendor.
        ''' </summary>
        Public Property ModifiedFullName As String = String.Empty


    End Class


End Namespace
