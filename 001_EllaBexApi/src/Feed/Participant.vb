Imports System.ComponentModel.DataAnnotations

Namespace Feed
	''' <summary>
	''' The Email DataType only marks the format and does not check it.
	''' </summary>
	Public Class Participant
		''' <summary>
        ''' Gets or Sets the full name of the participant
        ''' </summary>
        ''' <returns></returns>
		Public Property FullName As String

        ''' <summary>
        ''' Gets or Sets the email address of the participant
        ''' </summary>
        ''' <returns></returns>
		<DataType(DataType.EmailAddress)>
		Public Property Email As String
	End Class
End Namespace
