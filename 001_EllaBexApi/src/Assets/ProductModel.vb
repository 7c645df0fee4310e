Imports System.ComponentModel.DataAnnotations
Imports EllaBex.Api.CustomAttributes

Namespace Assets
    ''' <summary>
    ''' Describes the DTO for Asset Product Model
    ''' </summary>
    ''' <remarks>
    ''' Client applications may choose to use this model as it is, or define
    ''' a compatible object that contains a subset of these fields.
    ''' </remarks>
    Public Class ProductModel

        ''' <summary>
        ''' The internal ID of the product model.
        ''' </summary>
        ''' <remarks>
        ''' This is only applicable for requests that target an existing object.
        ''' For GET/POST/PUT to create a new object, set to 0.
        ''' </remarks>
        Public Property ID As Integer

        ''' <summary>
        ''' The name of the product model.
        ''' </summary>
        Public Property Name As String

        ''' <summary>
        ''' A description of the product model.
        ''' </summary>
        <DataType(DataType.MultilineText)>
        Public Property Description As String

        ''' <summary>
        ''' Indicator whether the product model is active.
        ''' </summary>
        Public Property IsActive As Boolean

        ''' <summary>
        ''' The ID of the Product Model's Manufacturer. 
        ''' The Manufacturer is always a vendor with IsManufacturer = true.
        ''' </summary>
        Public Property ManufacturerID As Integer

        ''' <summary>
        ''' The Manufacturer name.
        ''' </summary>
        ''' <remarks>Currently only provided by GET (single)</remarks>
        Public Property ManufacturerName As String

        ''' <summary>
        ''' The ID of the Product Model's Product Type.
        ''' </summary>
        Public Property ProductTypeID As Integer

        ''' <summary>
        ''' The Product Type name.
        ''' </summary>
        ''' <remarks>Currently only provided by GET (single)</remarks>
        Public Property ProductTypeName As String

        ''' <summary>
        ''' The Manufacturer's part number for the product model.
        ''' </summary>
        Public Property PartNumber As String

        ''' <summary>
        ''' Custom attributes for the Product Model.
        ''' </summary>
        Public Property Attributes As IEnumerable(Of CustomAttribute)

        ''' <summary>
        ''' The UTC time stamp of when the product model was created.
        ''' </summary>
        Public Property CreatedDate As Date

        ''' <summary>
        ''' The UUID of the user who created the product model.
        ''' </summary>
        Public Property CreatedUid As Guid

        ''' <summary>
        ''' The full name (as Firstname Space Lastname) of who created the product model.
        ''' </summary>
        Public Property CreatedFullName As String = String.Empty

        ''' <summary>
        ''' The UTC time stamp of when the product model was last updated.
        ''' </summary>
        Public Property ModifiedDate As Date

        ''' <summary>
        ''' The UUID of the user who last modified the product model.
        ''' </summary>
        Public Property ModifiedUid As Guid

        ''' <summary>
        ''' The full name (as Firstname Space Lastname) of who last modified the product model.
        ''' </summary>
        Public Property ModifiedFullName As String = String.Empty

    End Class

End Namespace
