' Plan task record built on PlanTaskBase, carrying outline position, parent link, plan and ticket
' references, scheduling flags and status. Related data comes both as arrays (Predecessors,
' Resources) and as ready-made strings beside them. Nothing here keeps the two forms in step, so
' whoever fills one must also fill the other.
Namespace Plans


Public Class Task
    Inherits PlanTaskBase
    Public Property OutlineNumber As Integer

    Public Property Wbs As String

    Public Property IsParent As Boolean

    Public Property IndentLevel As Integer

    ''' <summary>
    ''' Plain Integer, so a task with no parent still holds 0 unless it is set.
    ''' </summary>
    Public Property ParentID As Integer

    Public Property PlanID As Integer

    Public Property PlanName As String

    Public Property IsFlagged As Boolean

    Public Property TicketID As Integer

    Public Property TicketAppID As Integer

    ''' <summary>
    ''' Ten untyped string slots with no rules attached in this class.
    ''' </summary>
    Public Property Field1 As String
    Public Property Field2 As String
    Public Property Field3 As String
    Public Property Field4 As String
    Public Property Field5 As String
    Public Property Field6 As String
    Public Property Field7 As String
    Public Property Field8 As String
    Public Property Field9 As String
    Public Property Field10 As String

    Public Property IsMilestone As Boolean

    Public Property IsConvertedFromTicket As Boolean

    Public Property HasExternalRelationships As Boolean

    Public Property IsExternalRelationshipViolated As Boolean

    Public Property CanShiftForward As Boolean

    ''' <summary>
    ''' Non-nullable, so an unset value reads as Date.MinValue rather than Nothing.
    ''' </summary>
    Public Property ShiftForwardDate As Date

    Public Property HasIssues As Boolean

    Public Property HasAttachments As Boolean

    Public Property Priority As Integer

    Public Property IsStory As Boolean

    Public Property OpenIssuesCount As Integer

    ''' <summary>
    ''' Both arrays stay Nothing until assigned, so check them before iterating.
    ''' </summary>
    Public Property Predecessors As TaskRelationship()

    Public Property PredecessorsOutlineNumbers As String

    Public Property PredecessorsOutlineNumbersComplex As String

    Public Property Resources As TaskResource()

    Public Property ResourcesNamesAndPercents As String

    Public Property IsCriticalPath As Boolean

    Public Property StatusID As Integer

    Public Property StatusName As String

    Public Property Status As String

    Public Property OrderInParent As Integer

End Class

End Namespace
