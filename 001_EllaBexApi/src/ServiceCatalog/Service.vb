' Holds one service catalog entry as a plain record. It carries the name, descriptions, category,
' ordering and visibility flags, and managing person and group. It also carries the application
' and ticket type that requests go to, a maintenance schedule, a configuration item and
' attachments. The data-type attributes mark ShortDescription as multiline text, LongDescription
' as HTML, and RequestUrl and Uri as URLs. Most strings start empty, while RequestUrl,
' MaintenanceScheduleName, Uri and Attachments start as Nothing.
Imports System.ComponentModel.DataAnnotations

Namespace ServiceCatalog
    ''' <summary>
    ''' CyviMex service.
    ''' </summary>
    Public Class Service
        Public Property ID As Integer
        Public Property Name As String = String.Empty

        <DataTypeAttribute(DataType.MultilineText)>
        Public Property ShortDescription As String = String.Empty

        <DataTypeAttribute(DataType.[Html])>
        Public Property LongDescription As String = String.Empty

        Public Property CategoryID As Integer
        Public Property CategoryName As String = String.Empty

        Public Property FullCategoryText As String = String.Empty

        Public ReadOnly Property CompositeName As String
            Get
                ' Only a positive CategoryID adds the category prefix: CategoryID 3, CategoryName
                ' "Email" and Name "Setup" give "Email / Setup", while CategoryID 0 gives "Setup".
                If CategoryID > 0 Then
                    Return CategoryName & " / " & Name
                End If
                Return Name
            End Get
        End Property

        Public Property [Order] As Double
        Public Property IsActive As Boolean
        Public Property IsPublic As Boolean
        Public Property ManagerUid As Guid
        Public Property ManagerFullName As String = String.Empty
        Public Property ManagingGroupID As Integer
        Public Property ManagingGroupName As String = String.Empty
        Public Property RequestText As String = String.Empty

        <DataTypeAttribute(DataType.Url)>
        Public Property RequestUrl As String
        Public Property RequestApplicationID As Integer

        Public Property RequestApplicationName As String = String.Empty
        Public Property RequestApplicationIsActive As Boolean = False

        Public Property RequestTypeID As Integer
        Public Property RequestTypeName As String = String.Empty
        Public Property RequestTypeIsActive As Boolean = False
        Public Property RequestTypeComponent As RequestComponent = RequestComponent.None
        Public Property RequestTypeCategoryID As Integer
        Public Property RequestTypeCategoryName As String = String.Empty
        Public Property MaintenanceScheduleID As Integer
        Public Property MaintenanceScheduleName As String
        Public Property ConfigurationItemID As Integer
        ''' <summary>
        ''' This is Nothing until assigned, so callers must check it before iterating.
        ''' </summary>
        Public Property Attachments As List(Of Attachments.Attachment)

        <DataTypeAttribute(DataType.Url)>
        Public Property Uri As String
    End Class
End Namespace
