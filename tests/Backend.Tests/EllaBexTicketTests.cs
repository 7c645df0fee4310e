/*
 * Tests that EllaBexBusiness.CreateInternationalFlatRateTicket sends a ticket to the server
 * StandInHost runs and records it on the student, and how the call fails. The new ticket is read
 * back through EllaBexHelper to check the fields the call filled in. The student's single Tickets
 * state must then hold the ticket id and Uri.
 */
using Backend.Tests.Host;
using EllaBex.Api.Tickets;
using Pelvenor.CourseMaterialsPortal.Business;
using Pelvenor.CourseMaterialsPortal.Business.EllaBex;
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Model;

namespace Backend.Tests;

// The international flat-rate ticket on the EllaBex stand-in, and its state on the student.
[Collection("Database")]
public class EllaBexTicketTests
{
    /// <summary>
    /// xUnit builds a new instance for each test, so every test gets a rebuilt database, while
    /// Start builds the server only on its first call.
    /// </summary>
    public EllaBexTicketTests()
    {
        StandInHost.Start();
        TestDatabase.Reset();
    }

    [Fact]
    public async Task TicketIsCreatedAndItsStateStoredOnTheStudent()
    {
        using (var db = new CourseMaterialsModel())
        {
            // The row is saved and its context disposed before the ticket call, which looks the
            // student up by this same number.
            db.SubsidizedStudents.Add(new SubsidizedStudent("243", "111111111", "INTLRATE", 45m, "Ana Silva", "asilva@university.example"));
            db.SaveChanges();
        }
        var id = await new EllaBexBusiness().CreateInternationalFlatRateTicket("111111111", "Flat rate requested");
        Assert.True(id > 0);

        var ticket = await new EllaBexHelper().GetTicketById(id);
        Assert.Equal(("International Flat Rate Auto-Ticket", 40, 470, "Ana Silva", "555-0101"), (ticket.Title, ticket.AppID, ticket.TypeID, ticket.RequestorName, ticket.RequestorPhone));
        Assert.Equal(new Guid("6f1c2b8e-1d3a-4c59-9b0e-2a7d5e4f8c11"), ticket.RequestorUid);
        // The attributes are compared in order: the first carries the note as ValueText, the
        // second only a Value.
        Assert.Equal(new[] { (2599, "Flat rate requested", (string)null), (2530, null, "7664") }, ticket.Attributes.Select(a => (a.ID, a.ValueText, a.Value)));

        var state = Assert.Single(new CourseMaterialsPortalBusiness().GetSubsidizedStudent("111111111").States);
        Assert.Equal(StudentStateName.Tickets, state.Name);
        // The events must appear in this order: the id as text, then the Uri the server gave the
        // ticket.
        Assert.Equal(new[] { id.ToString(), ticket.Uri }, state.Events.Select(e => e.Detail));
    }

    [Fact]
    public async Task UnknownRequestorThrowsAndRefusedTicketGivesZero()
    {
        // ThrowsAsync<Exception> passes only for the exact Exception type, not a subclass.
        await Assert.ThrowsAsync<Exception>(() => new EllaBexBusiness().CreateInternationalFlatRateTicket("999999999", "x"));
        // A refused ticket returns 0 instead of throwing, and an empty Ticket makes CreateItTicket
        // return null.
        Assert.Equal(0, await new EllaBexBusiness().CreateInternationalFlatRateTicket("222222222", "No e-mail on file"));
        Assert.Null(await new EllaBexHelper().CreateItTicket(new Ticket()));
    }
}
