/*
 * Exercises CourseMaterialsPortalBusiness, the cut-off rate task and the Universe client against
 * the server StandInHost starts and a freshly rebuilt database. No test here seeds terms,
 * enrollments or adoptions, so those expected values come from that server or the schema scripts.
 * The tests that do write (addresses, tasks) add their rows through the business class itself.
 */
using Backend.Tests.Host;
using Pelvenor.CourseMaterialsPortal.Business;
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Helpers;
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.Tasks.GetSubsidizedCutOffRate;
using Refit;
using UniverseLib.Service;

namespace Backend.Tests;

// Terms and semesters, course-material status, the address task, GetSubsidizedCutOffRateTask and the
// Universe client through ServiceHelper's clients and the REST stand-in.
[Collection("Database")]
public class RestServiceTests
{
    /// <summary>
    /// xUnit builds a new instance for each test, so this business object is not shared between
    /// tests.
    /// </summary>
    readonly CourseMaterialsPortalBusiness _business = new();

    public RestServiceTests()
    {
        StandInHost.Start();
        TestDatabase.Reset();
    }

    [Fact]
    public async Task TermsAndSemesters()
    {
        Assert.Equal("243", _business.GetNextTerm());
        Assert.Equal("243", (await _business.GetActiveOrNextSemesterAsync()).TermToUse);
        var all = await _business.GetSemesterResponseAsync();
        // The open list is expected to hold exactly two semesters: the active one and the next.
        Assert.Equal(("243", "251", 2), (all.ActiveSemester.TermToUse, all.Next.TermToUse, all.OpenList.Count()));
        // The pull date is compared with today plus 30 days, computed when the assert runs.
        Assert.Equal(DateTime.Today.AddDays(30), (await _business.GetSemesterAsync("251")).PullDate);
        Assert.Equal(("FA", 2024), (_business.GetNextSession().SessionCode, _business.GetNextSession().Year));
    }

    [Fact]
    public void TuitionRateAndBillTypeForNextSession()
    {
        Assert.Equal(45m, _business.GetTuitionRateForNextSession("111111111"));
        Assert.Equal("ONLNHIGH", _business.GetBillTypeForNextSession("333333333"));
    }

    [Fact]
    public async Task CutOffRateComesFromTheInternationalProperty()
    {
        // The rate comes through the International service client; 46 is what the server returns.
        var response = await new GetSubsidizedCutOffRateTask(ServiceHelper.GetInternationalService()).RunAsync(new GetSubsidizedCutOffRateTaskRequest());
        Assert.Equal(46m, response.Rate);
    }

    [Fact]
    public async Task CourseMaterialStatusOfOneStudent()
    {
        var ana = await _business.GetStudentEnrolledCourseStatusAsync("111111111", "243");
        // Courses are expected in this exact order, with "108" before "101", so the result is not
        // sorted ascending by course.
        Assert.Equal(new[] { "108", "101" }, ana.Select(s => s.Course));
        Assert.All(ana, s => Assert.True(s.IsComplete));
        // All-complete courses with no physical ISBN make HasPhysicalBooks false.
        Assert.False(_business.HasPhysicalBooks(ana));

        // One course with one missing and one digital ISBN counts as having physical books.
        var priya = Assert.Single(await _business.GetStudentEnrolledCourseStatusAsync("333333333", "243"));
        Assert.Equal("9780000000005", Assert.Single(priya.MissingIsbnList).Isbn);
        Assert.Equal("9780000000006", Assert.Single(priya.DigitalIsbnList).Isbn);
        Assert.True(_business.HasPhysicalBooks(new List<StudentEnrolledCourseStatus> { priya }));

        var noAdoption = Assert.Single(await _business.GetStudentEnrolledCourseStatusAsync("444444444", "243"));
        // A course with no adoption counts as both all digital and complete.
        Assert.True(noAdoption.AllDigital && noAdoption.IsComplete);
    }

    [Fact]
    public async Task CourseMaterialStatusOfABatch()
    {
        // The batch returns one request per number, in input order. The unknown last number still
        // gets an entry, with empty CourseStatus.
        var requests = await _business.GetStudentEnrolledCourseStatusAsync(new[] { "111111111", "333333333", "999999999" }, "243", ServiceHelper.GetUniverseService(), ServiceHelper.GetProvidedMaterialsService());
        Assert.Equal(new[] { false, true, false }, requests.Select(r => r.HasMissingPhysicalMaterials()));
        Assert.Empty(requests[2].CourseStatus);
        Assert.Equal(2, requests[0].ProvidedMaterials.Count);
    }

    [Fact]
    public async Task MaterialsListShowsEachBooksStatus()
    {
        var priya = Assert.Single(await _business.GetStudentEnrolledCourseStatusAsync("333333333", "243"));
        // A DigitalContent entry with the digital ISBN turns that book's status into "Read Book".
        // With no address for the term, the physical book shows "Missing Address".
        priya.DigitalContent = new List<DigitalContent> { new() { Isbn = "9780000000006", BookId = "B6" } };
        Assert.Equal(new[] { ("Physical Book", "Missing Address"), ("Digital Book", "Read Book") }, priya.Materials.Select(m => (m.Type, m.Status)));

        _business.AddShippingAddress(new ShippingAddress { Inumber = "333333333", ShipName = "Priya", Term = "243", LastUpdatedDate = DateTime.Now });
        priya.DigitalContent = new List<DigitalContent>();
        // After an address for the term is added and DigitalContent is emptied, both entries read
        // "Pending". GetMaterialsList gives the same entries as Materials.
        Assert.Equal(new[] { "Pending", "Pending" }, priya.GetMaterialsList().Select(m => m.Status));

        // With all three ISBN lists empty, a single "See iLearn" entry is produced.
        var none = new StudentEnrolledCourseStatus { Inumber = "1", Term = "243", RequiredIsbnList = new(), DigitalIsbnList = new(), SatisfiedIsbnList = new() };
        Assert.Equal("See iLearn", Assert.Single(none.Materials).Status);
    }

    [Fact]
    public async Task AddressTaskFollowsTheStudentsMissingBooks()
    {
        var priya = new SubsidizedStudent("251", "333333333", "ONLNHIGH", 45m, "Priya Tanaka", "ptanaka@university.example");
        // The update runs twice, and Assert.Single proves that the second run adds no duplicate
        // EnterAddress task.
        await _business.UpdateStudentStatusAsync(priya, "251");
        await _business.UpdateStudentStatusAsync(priya, "251");
        Assert.Equal("EnterAddress", Assert.Single(_business.GetTasksNotCompletedByInumber("333333333", "251")).Action);

        _business.AddShippingAddress(new ShippingAddress { Inumber = "333333333", ShipName = "Priya", Term = "251", LastUpdatedDate = DateTime.Now });
        // Once an address exists, the update completes the task, so the not-completed query
        // returns nothing.
        await _business.UpdateStudentStatusAsync(priya, "251");
        Assert.Empty(_business.GetTasksNotCompletedByInumber("333333333", "251"));

        // After the pull date, completed address tasks of a student still missing books go away.
        _business.AddPortalTask(new PortalTask { Inumber = "333333333", Term = "243", Action = "EnterAddress", DateCreated = DateTime.Now, DateCompleted = DateTime.Now });
        await _business.UpdateStudentStatusAsync(priya, "243");
        // Checked with GetTasksByInumber rather than the not-completed query, so the task must be
        // gone, not just completed.
        Assert.Empty(_business.GetTasksByInumber("333333333", "243"));
        // A null student and an unknown term each throw the exact Exception type; the unknown term
        // carries this message.
        await Assert.ThrowsAsync<Exception>(() => _business.UpdateStudentStatusAsync(null, "243"));
        Assert.Equal("Term does not exist", (await Assert.ThrowsAsync<Exception>(() => _business.UpdateStudentStatusAsync(priya, "999"))).Message);
    }

    [Fact]
    public void UpdatedShippingAddressBecomesTheLatest()
    {
        var old = new ShippingAddress { Inumber = "111", ShipName = "Ana", Term = "243", CountryCode = "CA", LastUpdatedDate = new DateTime(2024, 1, 1) };
        _business.AddShippingAddress(old);
        // A second address for the same student and term, with a later LastUpdatedDate.
        _business.AddShippingAddress(new ShippingAddress { Inumber = "111", ShipName = "Ana", Term = "243", CountryCode = "MX", LastUpdatedDate = new DateTime(2024, 2, 1) });
        old.City = "Toronto";
        // The older record is updated after the newer one was added. The lookup must then return
        // the updated record's city, not the country-MX record with the later date.
        _business.UpdateShipppingAddress(old);
        Assert.Equal("Toronto", _business.GetShippingAddressForTerm("111", "243").City);
    }

    [Fact]
    public async Task UniverseClientSendsTheTokenItWasIssued()
    {
        // The client gets its token with the app settings' credentials, and the server returns one
        // adoption for term 251.
        var adoptions = await new UniverseService().GetUniverseService(BusinessHelper.GetAppSettings()).GetAdoptionsWithTextbooksForTermAsync("251");
        Assert.Equal("Rhetoric", Assert.Single(adoptions).Textbook.Title);

        var wrongSecret = BusinessHelper.GetAppSettings();
        wrongSecret.ClientSecret = "wrong";
        // With a wrong client secret, the call fails with Refit's ApiException carrying 401.
        var refused = await Assert.ThrowsAsync<ApiException>(() => new UniverseService().GetUniverseService(wrongSecret).GetAdoptionsWithTextbooksForTermAsync("251"));
        Assert.Equal(System.Net.HttpStatusCode.Unauthorized, refused.StatusCode);
    }
}
