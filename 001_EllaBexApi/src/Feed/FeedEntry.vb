Imports System.ComponentModel.DataAnnotations

Namespace Feed
    ''' <summary>
    ''' Comments is marked as multiline text. Notify is a String array and starts as Nothing.
    ''' </summary>
    Public Class FeedEntry

        ''' <summary>
        ''' Gets or sets the content of the comments
        ''' </summary>
        ''' <returns></returns>
        <DataType(DataType.MultilineText)>
        Public Property Comments As String

        ''' <summary>
        ''' Gets or sets whether to notify the assigned and requesting persons (if they aren't participants)
        ''' </summary>
        ''' <returns></returns>
        Public Property Notify As String()

    End Class
End Namespace
