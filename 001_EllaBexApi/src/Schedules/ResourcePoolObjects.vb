Imports System.ComponentModel.DataAnnotations

Namespace Schedules

    ''' <summary>
    ''' ManagerFullName is not editable; change the manager through ManagerUID. ManagerUID is a
    ''' non-nullable Guid, so it always holds a value.
    ''' </summary>
    Public Class ResourcePool
        ''' <summary>
        ''' ID of the resource pool.
        ''' </summary>
        <Editable(False)>
        Public Property ID As Integer

        ''' <summary>
        ''' Resource pool name.
        ''' </summary>
        <Editable(True)>
        <Required()>
        Public Property Name As String

        ''' <summary>
        ''' Date created.
        ''' </summary>
        <Editable(False)>
        Public Property CreatedDate As Date

        ''' <summary>
        ''' Date modified.
        ''' </summary>
        <Editable(False)>
        Public Property ModifiedDate As Date

        ''' <summary>
        ''' Boolean is active.
        ''' </summary>
        <Editable(True)>
        Public Property IsActive As Boolean

        ''' <summary>
        ''' Boolean requires approval.
        ''' </summary>
        <Editable(True)>
        Public Property RequiresApproval As Boolean

        ''' <summary>
        ''' Full name of manager.
        ''' </summary>
        <Editable(False)>
        Public Property ManagerFullName As String

        ''' <summary>
        ''' ID of manager.
        ''' </summary>
        <Editable(True)>
        Public Property ManagerUID As Guid

        ''' <summary>
        ''' Total number of resources.
        ''' </summary>
        <Editable(False)>
        Public Property ResourceCount As Integer
    End Class

    ''' <summary>
    ''' IsActive is nullable but starts as True, not Nothing, so a new search is not neutral on
    ''' activity. ManagerUID is a non-nullable Guid and always holds a value.
    ''' </summary>
    Public Class ResourcePoolSearch
        ''' <summary>
        ''' Name like.
        ''' </summary>
        Public Property Name As String

        ''' <summary>
        ''' Resource pool manager UID.
        ''' </summary>
        Public Property ManagerUID As Guid

        ''' <summary>
        ''' Maximum number of results to return.
        ''' </summary>
        Public Property MaxResults As Integer

        ''' <summary>
        ''' Return only active resource pools?
        ''' </summary>
        Public Property IsActive As Boolean? = True

        ''' <summary>
        ''' Boolean value indicating whether or not to return item counts.
        ''' </summary>
        Public Property ReturnItemCounts As Boolean = False
    End Class

End Namespace
