' Describes a ticket type within an application: its category, reviewer person or group, whether
' to notify the reviewer, extra notification addresses, default SLA, task template, responsible
' person or group, and workspace. Each linked item is carried as an ID plus a display name, with
' active flags for the SLA and the task template. The constructor gives every string and integer a
' starting value, and FullName joins category and name for display.
Imports System.ComponentModel.DataAnnotations

Namespace Tickets

    ''' <summary>
    ''' CyviMex ticket type.
    ''' </summary>
    Public Class TicketType

        ''' <summary>
        ''' Every string becomes empty, every integer becomes zero, IsActive becomes True and the
        ''' other flags become False. ReviewerUid and DefaultResponsibleUid stay Nothing because
        ''' they are nullable and not set here.
        ''' </summary>
        Public Sub New()
            ID = 0
            AppID = 0
            AppName = String.Empty
            Name = String.Empty
            Description = String.Empty
            CategoryID = 0
            CategoryName = String.Empty
            IsActive = True
            ReviewerFullName = String.Empty
            ReviewerEmail = String.Empty
            ReviewingGroupID = 0
            ReviewingGroupName = String.Empty
            NotifyReviewer = False
            OtherNotificationEmailAddresses = String.Empty
            DefaultSLAID = 0
            DefaultSLAName = String.Empty
            DefaultSLAIsActive = False
            DefaultTaskTemplateID = 0
            DefaultTaskTemplateName = String.Empty
            DefaultTaskTemplateIsActive = False
            DefaultResponsibleFullName = String.Empty
            DefaultResponsibleGroupID = 0
            DefaultResponsibleGroupName = String.Empty
            WorkspaceID = 0
            WorkspaceName = String.Empty
        End Sub

        Public Property ID As Integer

        Public Property AppID As Integer

        Public Property AppName As String


        Public Property Name As String

        <DataTypeAttribute(DataType.MultilineText)> _
        Public Property Description As String

        Public Property CategoryID As Integer

        Public Property CategoryName As String


        Public ReadOnly Property FullName As String
            Get
                ' A positive CategoryID adds the prefix: CategoryID 5, CategoryName "Hardware" and
                ' Name "Repair" give "Hardware / Repair", while CategoryID 0 gives "Repair".
                If CategoryID > 0 Then
                    Return CategoryName & " / " & Name
                End If
                Return Name
            End Get
        End Property

        Public Property IsActive As Boolean

        ''' <summary>
        ''' This is nullable, so a type may carry no reviewer Uid at all; the constructor leaves it
        ''' unset.
        ''' </summary>
        Public Property ReviewerUid As Guid?

        Public Property ReviewerFullName As String

        <DataTypeAttribute(DataType.EmailAddress)> _
        Public Property ReviewerEmail As String

        Public Property ReviewingGroupID As Integer

        Public Property ReviewingGroupName As String

        Public Property NotifyReviewer As Boolean
        Public Property OtherNotificationEmailAddresses As String

        Public Property DefaultSLAID As Integer

        Public Property DefaultSLAName As String


        Public Property DefaultSLAIsActive As Boolean
        Public Property DefaultTaskTemplateID As Integer
        Public Property DefaultTaskTemplateName As String

        Public Property DefaultTaskTemplateIsActive As Boolean

        Public Property DefaultResponsibleUid As Guid?

        Public Property DefaultResponsibleFullName As String

        Public Property DefaultResponsibleGroupID As Integer

        Public Property DefaultResponsibleGroupName As String


        Public Property WorkspaceID As Integer

        Public Property WorkspaceName As String
    End Class
End Namespace
