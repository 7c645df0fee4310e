' Describes one board in a project, carrying its lists of cards plus the lookup data those cards
' refer to: priorities, resources, status types and colors.
Imports System.Collections.Generic
Imports System.ComponentModel.DataAnnotations

Namespace Boards
Public Class Board

#Region "Constructor"
    Public Sub New()
    End Sub

#End Region

#Region "Properties"
    Public Property Id As Int32

    Public Property Name As String

    <DataType(DataType.MultilineText)>
    Public Property Description As String

    Public Property ProjectId As Int32

    Public Property ProjectName As String

    Public Property UseRemainingHours As Boolean

    Public Property IAmProjectManager As Boolean = False

    Public Property ICanEditPlans As Boolean = False

    Public Property Lists As New List(Of List)

    Public Property Priorities As New List(Of Priority)

    Public Property Resources As New List(Of Resource)

    ''' <summary>
    ''' Maps Int32 keys to strings, and like the other collections here it starts empty rather than
    ''' Nothing.
    ''' </summary>
    Public Property StatusTypes As New Dictionary(Of Int32, String)

    Public Property Colors As New List(Of Color)

    ''' <summary>
    ''' Holds Int32 ids only, not Card objects.
    ''' </summary>
    Public Property MyWorkTaskIDs As New List(Of Int32)

#End Region

End Class
End Namespace
