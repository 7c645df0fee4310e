' Tests Activity.Validate and EmailActivity.Validate, both directly and through the
' DataAnnotations Validator, and checks how WorkflowValidationMessage splits a ValidationResult.
' ValidActivity and ValidEmail build fresh objects that pass, and each test breaks one thing.
' Members flattens the results into member names, so each assertion fixes both which fields fail
' and their order.
Imports System.ComponentModel.DataAnnotations
Imports EllaBex.Api.Crm
Imports EllaBex.Api.WorkflowEngine
Imports Xunit

' Crm.Activity.Validate, Crm.EmailActivity.Validate and WorkflowValidationMessage.
Public Class ValidationTests
    Private Shared Function ValidActivity() As Activity
        Return New Activity With {
            .TypeID = 1, .AccountID = 2, .StatusID = 3, .PriorityID = 4, .SalesRepUID = Guid.NewGuid(),
            .StartDate = #2024-01-08#, .EndDate = #2024-01-09#}
    End Function

    Private Shared Function ValidEmail() As EmailActivity
        Return New EmailActivity With {
            .SalesRepEmailAddress = "rep@example.edu",
            .ContactEmailAddresses = New List(Of EmailAddress) From {New EmailAddress With {.Address = "c@example.edu"}},
            .TemplateActivity = New Activity With {.AccountID = 1, .TypeID = 1, .StatusID = 1, .PriorityID = 1}}
    End Function

    ''' <summary>
    ''' Member names from all results are concatenated in order, so the assertions also check the
    ''' order in which Validate reports fields.
    ''' </summary>
    Private Shared Function Members(results As IEnumerable(Of ValidationResult)) As String()
        Return results.SelectMany(Function(r) r.MemberNames).ToArray()
    End Function

    <Fact>
    Public Sub InvalidEmailActivityGivesWorkflowMessagesThroughValidator()
        Dim valid = ValidEmail()
        Dim email = ValidEmail()
        email.SalesRepEmailAddress = Nothing
        Dim results As New List(Of ValidationResult)

        ' Passing True validates all properties. The valid copy passes, so the failure below comes
        ' from the one field set to Nothing, and results.Single() requires exactly one result.
        Assert.True(Validator.TryValidateObject(valid, New ValidationContext(valid), Nothing, True))
        Assert.False(Validator.TryValidateObject(email, New ValidationContext(email), results, True))

        Dim message = New WorkflowValidationMessage(results.Single())
        Assert.Equal("The sales rep email address is required.", message.Message)
        Assert.Equal({"SalesRepEmailAddress"}, message.MemberNames)
    End Sub

    <Fact>
    Public Sub ValidActivityPasses()
        Assert.Empty(ValidActivity().Validate(Nothing))
    End Sub

    <Fact>
    Public Sub UnsetActivityReportsEachRequiredField()
        Assert.Equal({"TypeID", "AccountID", "StatusID", "PriorityID", "SalesRepUID", "StartDate", "EndDate"},
                     Members(New Activity().Validate(Nothing)))
    End Sub

    <Fact>
    Public Sub NegativeIdIsReportedLikeMissing()
        Dim activity = ValidActivity()
        activity.PriorityID = -1
        ' A PriorityID of -1 is reported the same way as an unset one, and no other field is
        ' named.
        Assert.Equal({"PriorityID"}, Members(activity.Validate(Nothing)))
    End Sub

    <Fact>
    Public Sub ValidEmailActivityPassesWithBlankContactBesideARealOne()
        Dim email = ValidEmail()
        ' A blank address placed first does not cause a failure while a real one follows it.
        email.ContactEmailAddresses.Insert(0, New EmailAddress With {.Address = " "})
        Assert.Empty(email.Validate(Nothing))
    End Sub

    <Fact>
    Public Sub SalesRepAddressOfOnlySeparatorsIsReported()
        Dim email = ValidEmail()
        email.SalesRepEmailAddress = " ;,"
        ' Spaces, semicolons and commas alone count as no address.
        Assert.Equal({"SalesRepEmailAddress"}, Members(email.Validate(Nothing)))
    End Sub

    <Theory>
    <InlineData(-1)>
    <InlineData(0)>
    <InlineData(1)>
    Public Sub MissingContactAddressesAreReported(kind As Integer)
        Dim email = ValidEmail()
        ' A kind of -1 gives Nothing, 0 gives an empty list, and 1 gives a list with one
        ' EmailAddress that has no Address. All three are reported the same way.
        email.ContactEmailAddresses = If(kind < 0, Nothing,
            If(kind = 0, New List(Of EmailAddress), New List(Of EmailAddress) From {New EmailAddress()}))
        Assert.Equal({"ContactEmailAddresses"}, Members(email.Validate(Nothing)))
    End Sub

    <Fact>
    Public Sub MissingTemplateIsReportedAlone()
        Dim email = ValidEmail()
        email.TemplateActivity = Nothing
        ' With no template, none of its fields are checked.
        Assert.Equal({"TemplateActivity"}, Members(email.Validate(Nothing)))
    End Sub

    <Fact>
    Public Sub UnsetTemplateFieldsAreReportedByDottedName()
        Dim email = ValidEmail()
        email.TemplateActivity = New Activity()
        ' Template errors carry a "TemplateActivity." prefix, and only these four fields are
        ' reported, not the seven a standalone Activity reports.
        Assert.Equal({"TemplateActivity.AccountID", "TemplateActivity.TypeID", "TemplateActivity.StatusID", "TemplateActivity.PriorityID"},
                     Members(email.Validate(Nothing)))
    End Sub

    <Fact>
    Public Sub WorkflowMessageSplitsStepIdsFromMemberNames()
        Dim stepId = Guid.NewGuid()
        ' A member name that parses as a Guid moves into StepIDs and is left out of MemberNames.
        Dim message = New WorkflowValidationMessage(New ValidationResult("bad", {"Name", stepId.ToString()}))
        Assert.Equal("bad", message.Message)
        Assert.Equal({"Name"}, message.MemberNames)
        Assert.Equal({stepId}, message.StepIDs)
    End Sub

    <Fact>
    Public Sub WorkflowMessageRejectsNothing()
        Assert.Throws(Of ArgumentNullException)(Function() New WorkflowValidationMessage(Nothing))
    End Sub
End Class
