Imports System.ComponentModel.DataAnnotations
Imports System.Diagnostics

Namespace CustomAttributes
    ''' <summary>
    ''' One selectable choice of a custom attribute. The debugger shows its Name and ID. Name starts
    ''' empty and IsActive starts True, so a new choice is active unless set otherwise. Order ranks
    ''' it among its sibling choices.
    ''' </summary>
    <DebuggerDisplay("Attribute Choice {Name} (ID: {ID})")>
    Public Class CustomAttributeChoice
        ''' <summary>
        ''' Gets or sets the ID of the Attribute Choice.
        ''' </summary>
        ''' <returns></returns>
        Public Property ID As Integer

        ''' <summary>
        ''' Gets or sets the name of the Attribute Choice.
        ''' </summary>
        ''' <returns></returns>
        Public Property Name As String = String.Empty

        ''' <summary>
        ''' Gets or sets whether this Attribute Choice is active.
        ''' </summary>
        ''' <returns></returns>
        Public Property IsActive As Boolean = True

        ''' <summary>
        ''' Gets the datetime when this Attribute Choice was created.
        ''' </summary>
        ''' <returns></returns>
        Public Property DateCreated As DateTime

        ''' <summary>
        ''' Gets the datetime when this Attribute Choice was last modified.
        ''' </summary>
        ''' <returns></returns>
        Public Property DateModified As DateTime

        ''' <summary>
        ''' Gets or sets the order of this Attribute Choice in relation to the other Choices.
        ''' </summary>
        ''' <returns></returns>
        Public Property Order As Integer
    End Class

    ''' <summary>
    ''' Value holds the selected choice's ID as a String, and ValueText holds its display text.
    ''' Choices and AssociatedItemIDs start as Nothing, and a Nothing AssociatedItemIDs makes the
    ''' attribute global. IsUpdatable defaults to False, so the attribute is not updatable unless
    ''' set. The Description annotation names DataType with its full namespace because this class
    ''' has its own DataType property.
    ''' </summary>
    <DebuggerDisplay("Custom Attribute {Name} (ID: {ID})")>
    Public Class CustomAttribute
        ''' <summary>
        ''' Gets or sets the ID of the Attribute.
        ''' </summary>
        ''' <returns></returns>
        Public Property ID As Integer

        ''' <summary>
        ''' Gets or sets the Name of the Attribute
        ''' </summary>
        ''' <returns></returns>
        Public Property Name As String

        ''' <summary>
        ''' Gets or sets the order of this Attribute in relation to other Attributes.
        ''' </summary>
        ''' <returns></returns>
        Public Property Order As Integer

        ''' <summary>
        ''' Gets or sets the description of the attribute.
        ''' </summary>
        ''' <returns></returns>
        <DataType(System.ComponentModel.DataAnnotations.DataType.MultilineText)>
        Public Property Description As String

        ''' <summary>
        ''' Gets or sets the ID of the section this Attribute belongs to.
        ''' </summary>
        ''' <returns></returns>
        Public Property SectionID As Integer

        ''' <summary>
        ''' Gets or sets the name of the section that this Attribute belongs to.
        ''' </summary>
        ''' <returns></returns>
        Public Property SectionName As String

        ''' <summary>
        ''' Gets or sets the Field Type of this attribute.
        ''' </summary>
        ''' <returns></returns>
        Public Property FieldType As String

        ''' <summary>
        ''' Gets or sets the Data Type of this Attribute.
        ''' </summary>
        ''' <returns></returns>
        Public Property DataType As String


        ''' <summary>
        ''' Gets the collection of assigned choices on this Attribute.
        ''' </summary>
        ''' <returns></returns>
        Public Property Choices As List(Of CustomAttributeChoice)

        ''' <summary>
        ''' Gets or sets whether this Attribute is required.
        ''' </summary>
        ''' <returns></returns>
        Public Property IsRequired As Boolean

        ''' <summary>
        ''' Gets whether this Attribute can be updated via the API.
        ''' </summary>
        ''' <returns></returns>
        Public Property IsUpdatable As Boolean = False

        ''' <summary>
        ''' Gets or sets the value for this Attribute. Set this value to the ID of the choice.
        ''' </summary>
        ''' <returns></returns>
        Public Property Value As String

        ''' <summary>
        ''' Gets or sets the text for the value of this attribute.
        ''' </summary>
        ''' <returns></returns>
        Public Property ValueText As String

        ''' <summary>
        ''' Gets or sets the text for the Choices of this Attribute.
        ''' </summary>
        ''' <returns></returns>
        Public Property ChoicesText As String

        ''' <summary>
        ''' Gets or sets the collection of item IDs that this Attribute is associated with.
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks>Null will set the Attribute as global.</remarks>
        Public Property AssociatedItemIDs As List(Of Integer) = Nothing

    End Class

    ''' <summary>
    ''' Second empty documentation holder for this namespace. It has no members and is not Public.
    ''' </summary>
    Class NamespaceDoc
        'Namespace comments for documentation
    End Class
End Namespace
