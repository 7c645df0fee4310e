Imports System.ComponentModel.DataAnnotations

Namespace Users
	''' <summary>
	''' Password and DesktopID are the only members added to User, and both get non-Nothing defaults
	''' in the constructor.
	''' </summary>
	Public Class NewUser
        Inherits User

        ''' <summary>
        ''' Unset values read as an empty string and as Guid.Empty, never as Nothing.
        ''' </summary>
        Public Sub New()
            Me.Password = String.Empty
            Me.DesktopID = Guid.Empty
        End Sub

        ''' <summary>
        ''' Gets or sets the password for the user.
        ''' </summary>
        ''' <returns></returns>
        <DataType(DataType.Password)>
        Public Property Password As String

        ''' <summary>
        ''' Gets or sets the GUID of the desktop that belongs to this user.
        ''' </summary>
        ''' <returns></returns>
        Public Property DesktopID As Guid

    End Class
End Namespace
