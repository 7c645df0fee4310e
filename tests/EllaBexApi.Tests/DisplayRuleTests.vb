' Pins display rules with xUnit: TicketType.FullName and Service.CompositeName put the category
' name and " / " before the name when CategoryID is nonzero (5 or 3 here), and give the bare name
' at 0. User.AlertEmail reads back commas as semicolons and Nothing as an empty string.
Imports EllaBex.Api.ServiceCatalog
Imports EllaBex.Api.Tickets
Imports EllaBex.Api.Users
Imports Xunit

' TicketType.FullName, Service.CompositeName and User.AlertEmail.
Public Class DisplayRuleTests
    <Fact>
    Public Sub DisplayNamesFollowTheirRules()
        Dim type As New TicketType With {.CategoryID = 5, .CategoryName = "Network", .Name = "Outage"}
        Dim user As New User With {.AlertEmail = "a@x.edu,b@x.edu"}
        Assert.Equal("Network / Outage", type.FullName)
        ' The value is set with a comma and read back with a semicolon, so the property rewrites
        ' the separator rather than storing the text as given.
        Assert.Equal("a@x.edu;b@x.edu", user.AlertEmail)
    End Sub

    <Fact>
    Public Sub TicketTypeWithoutCategoryIdGivesNameOnly()
        Dim type As New TicketType With {.CategoryID = 0, .CategoryName = "Network", .Name = "Outage"}
        Assert.Equal("Outage", type.FullName)
    End Sub

    <Theory>
    <InlineData(3, "Hardware / Laptop")>
    <InlineData(0, "Laptop")>
    Public Sub ServiceCompositeNamePrefixesCategoryOnlyWhenSet(categoryId As Integer, expected As String)
        Dim service As New Service With {.CategoryID = categoryId, .CategoryName = "Hardware", .Name = "Laptop"}
        Assert.Equal(expected, service.CompositeName)
    End Sub

    <Fact>
    Public Sub AlertEmailStoresNothingAsEmpty()
        Dim user As New User With {.AlertEmail = Nothing}
        Assert.Equal(String.Empty, user.AlertEmail)
    End Sub
End Class
