' Holds a set of project search criteria as plain auto-properties, with no logic of its own. Unset
' values are recognisable by type: arrays, strings, nullable fields and the attribute list start
' as Nothing, while plain Boolean flags start as False. IsOpen and IsActive are the exceptions:
' they start as True, so a new instance already carries those two values.
Option Explicit On
Option Strict On
Imports EllaBex.Api.CustomAttributes

Namespace Projects
    Public Class ProjectSearch
        Public Property Name As String
        Public Property NameLike As String
        Public Property IsGlobal As Boolean
        ''' <summary>
        ''' Each ID array starts as Nothing, which stays distinguishable from an assigned empty
        ''' array.
        ''' </summary>
        Public Property PriorityIDs As Int32()
        Public Property AccountIDs As Int32()
        Public Property TypeIDs As Int32()
        Public Property ClassificationIDs As Int32()
        Public Property RiskIDs As Int32()
        Public Property ProcessIDs As Int32()
        Public Property GoalIDs As Int32()
        Public Property SystemIDs As Int32()
        Public Property PortfolioIDs As Int32()
        ''' <summary>
        ''' Each From/To pair is two independent nullable values; nothing here checks that From is
        ''' less than or equal to To, and either may be set alone.
        ''' </summary>
        Public Property RisksScoreFrom As System.Nullable(Of Double)
        Public Property RisksScoreTo As System.Nullable(Of Double)
        Public Property GoalsScoreFrom As System.Nullable(Of Double)
        Public Property GoalsScoreTo As System.Nullable(Of Double)
        Public Property ScorecardScoreFrom As System.Nullable(Of Double)
        Public Property ScorecardScoreTo As System.Nullable(Of Double)
        Public Property CompositeScoreFrom As System.Nullable(Of Double)
        Public Property CompositeScoreTo As System.Nullable(Of Double)
        Public Property CompositeScorePercentFrom As System.Nullable(Of Double)
        Public Property CompositeScorePercentTo As System.Nullable(Of Double)
        Public Property CreatedDateFrom As System.Nullable(Of DateTime)
        Public Property CreatedDateTo As System.Nullable(Of DateTime)
        ''' <summary>
        ''' Each operator string is paired with the nullable value that follows it; the class
        ''' accepts any text and does not validate it.
        ''' </summary>
        Public Property StartsOperator As String
        Public Property Starts As System.Nullable(Of DateTime)
        Public Property EndsOperator As String
        Public Property Ends As System.Nullable(Of DateTime)
        Public Property EstimatedHoursFrom As System.Nullable(Of Double)
        Public Property EstimatedHoursTo As System.Nullable(Of Double)
        Public Property ManagerUID As String
        Public Property ProjectIDs As Int32()
        Public Property ProjectIDsExclude As Int32()
        Public Property PortfolioIDsExclude As Int32()
        Public Property StatusLastUpdatedOperator As String
        Public Property StatusLastUpdated As System.Nullable(Of DateTime)
        Public Property StatusIDs As Int32()
        Public Property BudgetOperator As String
        Public Property Budget As System.Nullable(Of Double)
        Public Property PercentCompleteOperator As String
        Public Property PercentComplete As System.Nullable(Of Int32)
        ''' <summary>
        ''' Because of the initializer, a caller must set these two to Nothing or False explicitly;
        ''' left alone, both stay True.
        ''' </summary>
        Public Property IsOpen As System.Nullable(Of Boolean) = True
        Public Property IsActive As System.Nullable(Of Boolean) = True
        Public Property SponsorName As String
        Public Property SponsorEmail As String
        ''' <summary>
        ''' Unlike ManagerUID and ReportsToUID, which are strings, this is a Guid structure, so it
        ''' can never be Nothing and always holds some value.
        ''' </summary>
        Public Property SponsorUID As Guid
        Public Property ReportsToName As String
        Public Property ReportsToUID As String
        ''' <summary>
        ''' Plain Boolean flags like this one and the three ShowManaged flags start as False.
        ''' </summary>
        Public Property CascadeReportsToUID As Boolean
        Public Property FunctionalRoleIDs As Int32()
        Public Property ShowManagedByPlan As Boolean
        Public Property ShowManagedByProject As Boolean
        Public Property ShowManagedBoth As Boolean
        Public Property SelectedFieldIDs As Int32()
        Public Property IsPrivate As System.Nullable(Of Boolean)
        Public Property HasTimeOff As System.Nullable(Of Boolean)
        Public Property HasPortfolio As System.Nullable(Of Boolean)
        Public Property ShouldEnforceProjectMembership As Boolean
        ''' <summary>
        ''' No list instance is created, so the property is Nothing until a caller assigns one.
        ''' </summary>
        Public Property CustomAttributes As List(Of CustomAttribute)
        Public Property IsPublic As System.Nullable(Of Boolean)
        Public Property IsPublished As System.Nullable(Of Boolean)
    End Class
End Namespace
