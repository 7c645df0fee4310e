/*
 * Exercises the data-access methods of CourseMaterialsPortalBusiness against a database reset
 * before every test. Each test seeds rows, either with Save or with the business's own Add
 * methods, then checks the lookups, updates and deletes built on them. Save opens and disposes its
 * own CourseMaterialsModel, so the entities it returns carry generated keys but belong to no live
 * context. The "Database" collection keeps these tests from running alongside ChargeServiceTests,
 * which use the same database.
 */
using Backend.Tests.Host;
using Microsoft.EntityFrameworkCore;
using Pelvenor.CourseMaterialsPortal.Business;
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Enrollment = Pelvenor.CourseMaterialsPortal.Business.Entities.Enrollment;

namespace Backend.Tests;

// Database jobs of CourseMaterialsPortalBusiness on a fresh SQLite file made from the shipped schema.
[Collection("Database")]
public class CourseMaterialsDatabaseTests
{
    /// <summary>
    /// xUnit creates a fresh instance per test, so this business object is never shared between
    /// tests.
    /// </summary>
    readonly CourseMaterialsPortalBusiness _business = new();

    public CourseMaterialsDatabaseTests() => TestDatabase.Reset();

    /// <summary>
    /// Saving through the generic Set&lt;T&gt; lets one helper seed any entity type mapped in
    /// CourseMaterialsModel; the id assigned on SaveChanges is readable on the returned object.
    /// </summary>
    static T Save<T>(T entity) where T : class
    {
        using var db = new CourseMaterialsModel();
        db.Set<T>().Add(entity);
        db.SaveChanges();
        return entity;
    }

    [Fact]
    public void CommunicationTypesListGetAndUpdate()
    {
        // Update reports success with a bool and Get returns null for an unknown id: updating id
        // 999 gives false instead of throwing.
        var type = Save(new CommunicationType { Name = "Address reminder", HasTask = true });
        Assert.Equal("Address reminder", Assert.Single(_business.GetCommunicationTypes()).Name);
        Assert.Equal(type.CommunicationTypeId, Assert.Single(_business.GetCommunicationTypeNames()).CommunicationTypeId);

        type.Name = "Shipping reminder";
        Assert.True(_business.UpdateCommunicationType(type));
        Assert.Equal("Shipping reminder", _business.GetCommunicationType(type.CommunicationTypeId).Name);
        Assert.Null(_business.GetCommunicationType(999));
        Assert.False(_business.UpdateCommunicationType(new CommunicationType { CommunicationTypeId = 999 }));
    }

    [Fact]
    public void CountriesComeFromThePropertiesRow()
    {
        Assert.Contains("Canada", _business.GetCountryNames());
        Assert.Equal("CA", _business.GetCountryCodeFromCountryName("Canada"));
        Assert.Null(_business.GetCountryCodeFromCountryName("canada"));
    }

    [Fact]
    public void PortalTasksAddQueryCompleteAndDelete()
    {
        var open = new PortalTask { Inumber = "111", Term = "243", Action = "EnterAddress", DateCreated = DateTime.Now };
        var other = new PortalTask { Inumber = "222", Term = "243", DateCreated = DateTime.Now };
        _business.AddPortalTask(open);
        _business.AddPortalTask(other);
        // Both tasks start without a DateCompleted, so both count as not complete for term 243.
        Assert.Equal(2, _business.GetTasksNotComplete("243").Count);

        // Marking one task complete stamps DateCompleted, which removes it from the not-completed
        // query while it is still returned by GetTasksByInumber.
        Assert.NotNull(_business.UpdatePortalTaskAsComplete(open, null));
        Assert.NotNull(Assert.Single(_business.GetTasksByInumber("111", "243")).DateCompleted);
        Assert.Empty(_business.GetTasksNotCompletedByInumber("111", "243"));

        other.Subject = "Changed";
        Assert.Equal("Changed", _business.UpdatePortalTask(other).Subject);
        // Deleting one task directly and the other through the list returned by a query must leave
        // no tasks for the term in any of the queries.
        _business.DeletePortalTask(open);
        _business.DeletePortalTasks(_business.GetTasksByInumber("222", "243"));
        Assert.Empty(_business.GetTasksNotComplete("243").Concat(_business.GetTasksByInumber("111", "243")));
    }

    [Fact]
    public void MessagesQueryDismissReadAndUpdate()
    {
        var first = Save(new Message { Inumber = "111", Term = "243", Subject = "Hello", DateSent = DateTime.Now });
        var second = Save(new Message { Inumber = "111", Term = "243", Subject = "Books", DateSent = DateTime.Now });

        // Dismissing the first message leaves only the second in the not-dismissed list. Marking
        // the second as read also removes it from that list, so the list ends empty although
        // nothing dismissed it.
        Assert.True(_business.UpdateMessageAsDismissed(first).IsDismissed);
        Assert.Equal("Books", Assert.Single(_business.GetMessagesNotDismissedByInumber("111", "243")).Subject);
        Assert.NotNull(_business.UpdateMessageAsRead(second).DateRead);
        Assert.Empty(_business.GetMessagesNotDismissedByInumber("111", "243"));

        // UpdateMessage takes the caller's context; the change is then read back through
        // GetMessagesByInumber.
        using var db = new CourseMaterialsModel();
        second.MessageString = "Your books shipped";
        _business.UpdateMessage(second, db);
        Assert.Equal(new[] { "Your books shipped" }, _business.GetMessagesByInumber("111", "243").Where(m => m.Subject == "Books").Select(m => m.MessageString));
    }

    /// <summary>
    /// The two configs overlap from 2024-11-01 to 2024-12-20. On 2024-11-15 the lookup returns 243.
    /// On 2024-12-20, 243's GraduationDate, it returns 251. On 2024-06-01, 243's
    /// RegistrationStartDate, it returns null. So a date equal to either bound does not match that
    /// config.
    /// </summary>
    [Fact]
    public void SemesterConfigsAndTheOneForADate()
    {
        Save(Semester("243", new DateTime(2024, 6, 1), new DateTime(2024, 12, 20)));
        Save(Semester("251", new DateTime(2024, 11, 1), new DateTime(2025, 4, 10)));
        Assert.Equal(2, _business.GetSemesterConfigs().Count);
        Assert.Equal("243", _business.GetSemesterConfigObjectForDate(new DateTime(2024, 11, 15)).TermToUse);
        Assert.Equal("251", _business.GetSemesterConfigObjectForDate(new DateTime(2024, 12, 20)).TermToUse);
        Assert.Null(_business.GetSemesterConfigObjectForDate(new DateTime(2024, 6, 1)));
    }

    static SemesterConfig Semester(string term, DateTime start, DateTime graduation) => new()
    {
        TermToUse = term, RegistrationStartDate = start, GraduationDate = graduation,
    };

    [Fact]
    public void ShipmentsKeepTheCourierResponseAsJson()
    {
        var shipment = new Shipment { Inumber = "111", Term = "243", TrackingNumber = "794600000001", DateCreated = new DateTime(2024, 8, 1) };
        _business.AddShipment(shipment);
        _business.AddShipment(new Shipment { Inumber = "111", Term = "243", DateCreated = new DateTime(2024, 7, 1) });
        _business.AddShipment(new Shipment { Inumber = "111", Term = "241", DateCreated = new DateTime(2024, 1, 1) });

        // The response object is stored on the shipment as JSON and persisted by UpdateShipment,
        // then parsed back from a freshly loaded row.
        _business.UpdateFedexResponseInShipment(shipment, new ShipmentFedexResponse { CalledFedex = true });
        _business.UpdateShipment(shipment);
        var stored = _business.GetShipmentById(shipment.ShipmentId);
        Assert.True(_business.GetFedexResponseFromShipment(stored).CalledFedex);
        // The most recent shipment is the one created on August 1, later than the July one for the
        // same term. A null term widens the query to all three shipments, including the 241 one.
        Assert.Equal("794600000001", _business.GetMostRecentShipmentForInumber("111", "243").TrackingNumber);
        Assert.Equal(2, _business.GetShipmentsForInumber("111", "243").Count);
        Assert.Equal(3, _business.GetShipmentsForInumber("111", null).Count);

        // Text that is not JSON, or a null shipment, gives a response with CalledFedex false
        // instead of an exception.
        stored.FedExResponse = "not json";
        Assert.False(_business.GetFedexResponseFromShipment(stored).CalledFedex);
        Assert.False(_business.GetFedexResponseFromShipment(null).CalledFedex);
    }

    [Fact]
    public void ShippingAddressesAddAndFind()
    {
        var old = new ShippingAddress { Inumber = "111", ShipName = "Ana", Term = "243", CountryCode = "CA", LastUpdatedDate = new DateTime(2024, 1, 1) };
        _business.AddShippingAddress(old);
        _business.AddShippingAddress(new ShippingAddress { Inumber = "111", ShipName = "Ana", Term = "243", CountryCode = "MX", LastUpdatedDate = new DateTime(2024, 2, 1) });
        // With two addresses for the same student and term, the one with the later LastUpdatedDate
        // (February, "MX") wins for both "most updated" and "for term".
        Assert.Equal("MX", _business.GetMostUpdatedShippingAddressByInumber("111", "243").CountryCode);

        Assert.Equal("MX", _business.GetShippingAddressForTerm("111", "243").CountryCode);
        Assert.Equal("CA", _business.GetShippingAddressById(old.ShippingAddressId).CountryCode);
        Assert.Equal(2, _business.GetShippingAddressesByInumber("111").Count);
        Assert.Single(_business.GetAllShippingAddressesByCountryCode("MX"));
        Assert.Equal(2, _business.GetAllShippingAddressesForTerm("243").Count);
        Assert.True(_business.HasShipppingAddress("111", "243"));
        Assert.False(_business.HasShipppingAddress("111", "251"));
        // An Inumber with no address gives null, not an exception.
        Assert.Null(_business.GetMostUpdatedShippingAddressByInumber("222", "243"));
    }

    [Fact]
    public void SubsidizedStudentsQueriesSearchAndStates()
    {
        // Three rows: the student with Inumber 111 appears in terms 243 and 251, and Kofi only in
        // 243. Only Kofi has a shipping address, so the other 243 student is the one listed as
        // lacking one.
        var ana = Save(new SubsidizedStudent("243", "111", "INTLRATE", 45m, "Ana Silva", "ana@university.example"));
        Save(new SubsidizedStudent("243", "222", "ONLNRATE", 40m, "Kofi Mensah", "kofi@university.example"));
        Save(new SubsidizedStudent("251", "111", "INTLRATE", 45m, "Ana Silva", "ana@university.example"));
        _business.AddShippingAddress(new ShippingAddress { Inumber = "222", ShipName = "Kofi", Term = "243" });

        Assert.Equal(2, _business.GetSubsidizedStudentsForTerm("243").Count);
        Assert.Equal(2, _business.GetAllSubsidizedStudentsForNextTerm("243").Count);
        Assert.Equal("111", Assert.Single(_business.GetAllStudentsWithoutAddressesForNextTerm("243")).Inumber);
        Assert.Equal("Kofi Mensah", Assert.Single(_business.GetSubsidizedStudentsByBillType("ONLNRATE", "243")).Name);
        Assert.Single(_business.GetSubsidizedStudentsByBillTypeAndTerm("INTLRATE", "251"));
        Assert.Equal("251", _business.GetSubsidizedStudent("111", "251").Term);
        Assert.Null(_business.GetSubsidizedStudent("999"));
        // An AcademicSession of Fall 2024 returns the two students of term 243, which agrees with
        // TermService naming 243 "Fall 2024".
        Assert.Equal(2, _business.GetAllSubsidizedStudents(new Pelvenor.CourseMaterialsPortal.Business.PersonService.AcademicSession { Year = 2024, Session = Pelvenor.CourseMaterialsPortal.Business.PersonService.Session.Fall }).Count);

        _business.AddStudentStateToSubsidizedStudent(ana.SubsidizedStudentId, new StudentState { Name = StudentStateName.Tickets, Value = "International Flat Rate Ticket" });
        Assert.Equal("International Flat Rate Ticket", Assert.Single(_business.GetSubsidizedStudent("111", "243").States).Value);
        // An unknown student id throws exactly System.Exception, since Assert.Throws does not
        // accept subclasses.
        Assert.Throws<Exception>(() => _business.AddStudentStateToSubsidizedStudent(999, new StudentState()));
    }

    /// <summary>
    /// The assertions fix the search behaviour. "SILVA" finds a stored "Silva" and "onln" finds
    /// "ONLNRATE", so name and bill type ignore case. "kofi@" finds a lowercase email, but "ana@"
    /// misses "Ana@" and the exact "A111" finds nothing.
    /// </summary>
    [Fact]
    public void SearchMatchesNameAndBillTypeInAnyCaseButNumberAndEmailAsStored()
    {
        Save(new SubsidizedStudent("243", "A111", "INTLRATE", 45m, "Ana Silva", "Ana@university.example"));
        Save(new SubsidizedStudent("243", "222", "ONLNRATE", 40m, "Kofi Mensah", "kofi@university.example"));
        Assert.Equal("A111", Assert.Single(_business.GetSubsidizedStudentBySearch("SILVA", "243")).Inumber);
        Assert.Equal("222", Assert.Single(_business.GetSubsidizedStudentBySearch("onln", "243")).Inumber);
        Assert.Equal("222", Assert.Single(_business.GetSubsidizedStudentBySearch("kofi@", "243")).Inumber);
        Assert.Empty(_business.GetSubsidizedStudentBySearch("A111", "243"));
        Assert.Empty(_business.GetSubsidizedStudentBySearch("ana@", "243"));
    }

    [Fact]
    public void StudentsWithProvidedBooksButNoAddress()
    {
        // Provided materials live in the separate CourseStatsModel. The student with Inumber 111
        // has two books and no address, giving a BookCount of 2. The student with Inumber 222 has
        // a book and an address, so is left out.
        using (var stats = new CourseStatsModel())
        {
            stats.ProvidedMaterials.Add(new ProvidedMaterials { Inumber = "111", Isbn = "1", Term = "243", DateProvided = DateTime.Now });
            stats.ProvidedMaterials.Add(new ProvidedMaterials { Inumber = "111", Isbn = "2", Term = "243", DateProvided = DateTime.Now });
            stats.ProvidedMaterials.Add(new ProvidedMaterials { Inumber = "222", Isbn = "1", Term = "243", DateProvided = DateTime.Now });
            stats.SaveChanges();
        }
        _business.AddShippingAddress(new ShippingAddress { Inumber = "222", ShipName = "Kofi", Term = "243" });
        var missing = Assert.Single(_business.GetStudentsWithPhysicalBooksMissingAddresses("243"));
        Assert.Equal(("111", 2), (missing.Inumber, missing.BookCount));
    }

    [Fact]
    public void EfCoreReadsAndWritesTheSameFile()
    {
        var ana = Save(new SubsidizedStudent("243", "111", "INTLRATE", 45m, "Ana Silva", "ana@university.example"));
        _business.AddStudentStateToSubsidizedStudent(ana.SubsidizedStudentId, new StudentState { Name = "tickets", Value = "open" });
        using (var context = TestDatabase.NewContext())
        {
            context.Enrollments.Add(new Enrollment { Crf = "243.MATH.101.1", Block = Block.SecondBlock, StudentId = ana.SubsidizedStudentId, Total = 12.5m, Status = 1, DateEnrolled = DateTime.Now });
            var student = context.SubsidizedStudents.Single();
            student.States.Add(new StudentState { Name = "tickets", Value = "closed" });
            context.SaveChanges();
        }
        using (var context = TestDatabase.NewContext())
        {
            var enrollment = context.Enrollments.Single();
            Assert.Equal("Ana Silva", enrollment.SubsidizedStudent.Name);
            Assert.Equal(new[] { "open", "closed" }, enrollment.SubsidizedStudent.States.Select(s => s.Value));
        }
        var stored = Assert.Single(_business.GetSubsidizedStudentsForTerm("243"));
        Assert.Equal((Block.SecondBlock, 12.5m), (stored.Enrollments.Single().Block, stored.Enrollments.Single().Total));
    }
}
