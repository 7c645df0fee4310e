' Serializes a fully populated Ticket with Newtonsoft.Json, deserializes it and checks that
' nothing is lost. The re-serialized text must match the original, and spot checks cover the Guid,
' a string, an integer and the attribute list.
Imports EllaBex.Api.CustomAttributes
Imports EllaBex.Api.Tickets
Imports Newtonsoft.Json
Imports Xunit

' The ticket 003's EllaBexBusiness posts, written and read back with Newtonsoft.
Public Class TicketJsonTests
    <Fact>
    Public Sub TicketWithAttributesSurvivesJsonRoundTrip()
        Dim uid = Guid.NewGuid()
        Dim ticket As New Ticket With {
            .ID = 1234, .Uri = "api/40/tickets/1234",
            .Title = "International Flat Rate Auto-Ticket", .Description = "Ship to Ghana",
            .AppID = 40, .TypeID = 470, .TypeName = "International Flat Rate", .StatusID = 196,
            .AccountID = 12, .AccountName = "Students",
            .RequestorUid = uid, .RequestorName = "Ann Lee", .RequestorFirstName = "Ann",
            .RequestorLastName = "Lee", .RequestorEmail = "ann@example.edu",
            .RequestorPhone = "555-0101", .CreatedFullName = "Course Materials Web Portal",
            .Attributes = New List(Of CustomAttribute) From {
                New CustomAttribute With {.ID = 2599, .Name = "Description", .ValueText = "Ship to Ghana"},
                New CustomAttribute With {.ID = 2530, .Name = "Requestor Type", .Value = "7664"}
            }
        }

        Dim back = JsonConvert.DeserializeObject(Of Ticket)(JsonConvert.SerializeObject(ticket))

        ' Comparing the two JSON strings covers every property at once, including ones no later
        ' assertion names, since serialization writes both objects' properties in the same order.
        Assert.Equal(JsonConvert.SerializeObject(ticket), JsonConvert.SerializeObject(back))
        Assert.Equal(uid, back.RequestorUid)
        Assert.Equal("Ann Lee", back.RequestorName)
        Assert.Equal(470, back.TypeID)
        ' The IDs must come back as 2599 then 2530, the order the attributes were added.
        Assert.Equal({2599, 2530}, back.Attributes.Select(Function(a) a.ID))
        ' The first attribute sets ValueText and the second sets Value, so checking both shows
        ' each field survives on its own.
        Assert.Equal("Ship to Ghana", back.Attributes(0).ValueText)
        Assert.Equal("7664", back.Attributes(1).Value)
    End Sub
End Class
