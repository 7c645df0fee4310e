''' <summary>
''' Value is held as text and RefValue as an integer. Both identify the same resource unit, so
''' callers should compare Value as a string.
''' </summary>
Public Class ResourceItem
    ''' <summary>
    ''' Describes how the user is affliated relative to a given item (i.e. Assigned, Responsible, Owner, etc)
    ''' </summary>
    Public Property ItemRole As String
    ''' <summary>
    ''' The full name of the resource.
    ''' </summary>
    Public Property Name As String
    ''' <summary>
    ''' The first and last name initials of the resource.
    ''' </summary>
    Public Property Initials As String
    ''' <summary>
    ''' The unique identifier of the resource unit.
    ''' </summary>
    Public Property Value As String
    ''' <summary>
    ''' The reference identifier of the resource unit.
    ''' </summary>
    Public Property RefValue As Integer
    ''' <summary>
    ''' The location of the resource's profile image file name.
    ''' </summary>
    Public Property ProfileImageFileName As String
End Class
