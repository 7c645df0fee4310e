/*
 * Unit tests of static and in-memory rules: term-code conversion, charge helpers, JSON-backed
 * collections, argument parsing, date ranges, course-material status and address validation. Apart
 * from the address check, which goes through the courier library, none of them touch the database.
 */
using Pelvenor.CourseMaterialsPortal.Business;
using Pelvenor.CourseMaterialsPortal.Business.Common;
using Pelvenor.CourseMaterialsPortal.Business.Factories;
using Pelvenor.CourseMaterialsPortal.Business.Helpers;
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.Services;
using Pelvenor.CourseMaterialsPortal.Business.Services.AutoAccess;
using Pelvenor.CourseMaterialsPortal.Business.Services.ProvidedMaterials;
using Pelvenor.UniverseLib.Model.Core;
using Pelvenor.UniverseLib.Model.Core.Transactions;
using PersonSession = Pelvenor.CourseMaterialsPortal.Business.PersonService.Session;
using AcademicSession = Pelvenor.CourseMaterialsPortal.Business.PersonService.AcademicSession;

namespace Backend.Tests;

// Pure rules of 003 that the portal calls and batch jobs rest on.
public class TermCodeTests
{
    [Fact]
    public void TermCodesConvertBothWays()
    {
        // The assertions fix the format: a three-character term is two year digits plus a session
        // digit, and "2530" has four characters, so it gives Unknown. Winter 2025 gives "251".
        // Fall 2005 gives "53", so a leading zero of the year is dropped.
        Assert.Equal(PersonSession.Fall, CourseMaterialsPortalBusiness.GetSessionFromTerm("253"));
        Assert.Equal(PersonSession.Unknown, CourseMaterialsPortalBusiness.GetSessionFromTerm("2530"));
        Assert.Equal("SP", CourseMaterialsPortalBusiness.GetSessionCodeFromTerm("252"));
        Assert.Null(CourseMaterialsPortalBusiness.GetSessionCodeFromTerm("255"));
        var winter = new AcademicSession { Year = 2025, Session = PersonSession.Winter };
        Assert.Equal("251", CourseMaterialsPortalBusiness.GetTermFromAcademicSession(winter));
        Assert.Equal("251", CourseMaterialsPortalBusiness.GetTermCodeFromAcademicSession(winter));
        Assert.Equal("53", CourseMaterialsPortalBusiness.GetTermCodeFromAcademicSession(new AcademicSession { Year = 2005, Session = PersonSession.Fall }));
        Assert.Null(CourseMaterialsPortalBusiness.GetTermFromAcademicSession(new AcademicSession { Year = 2025, Session = PersonSession.Unknown }));
    }

    [Fact]
    public void TermNameFollowsSemesterConfig()
    {
        Assert.Equal("Fall 2024", TermService.GetTermNameFromTerm("243"));
        Assert.Equal("Summer 2025", TermService.GetTermNameFromTerm("254"));
        // An unrecognised session digit gives an empty string, but a null term gives null.
        Assert.Equal("", TermService.GetTermNameFromTerm("245"));
        Assert.Null(TermService.GetTermNameFromTerm(null));
    }
}

public class ChargeRuleTests
{
    [Fact]
    public void StudentToChargeReadsItsCrf()
    {
        // The Crf splits on dots: the first part is the term, and the next three become "Dept
        // Course Section N". A Crf with too few parts gives "", and a missing Crf gives "Empty"
        // and a null term.
        var student = new StudentToCharge { Crf = "202280.BSAD.250.101" };
        Assert.Equal("202280", student.GetTerm());
        Assert.Equal("BSAD 250 Section 101", student.GetCourseAsString());
        Assert.Equal("", new StudentToCharge { Crf = "202280.BSAD" }.GetCourseAsString());
        Assert.Equal("Empty", new StudentToCharge().GetCourseAsString());
        Assert.Null(new StudentToCharge().GetTerm());

        // A later successful UpdateCharge sets ChargeCompleted but leaves the earlier ErrorMessage
        // in place.
        student.FailedCharge("declined");
        student.UpdateCharge(true, "VST1");
        Assert.True(student.ChargeCompleted);
        Assert.Equal("declined", student.ErrorMessage);
    }

    [Fact]
    public void TransactionRequestChargesOneFeeToTheStudent()
    {
        var fee = new Fee { Amount = 12.5, Quantity = "3" };
        // The 27-character name comes back upper-cased and cut to 20 characters. The Course drops
        // the first four characters of the Crf. The fee's quantity of "3" becomes "1". A
        // three-character Crf throws ArgumentOutOfRangeException.
        var request = CreateTransactionRequestFactory.Create("123456789", "Alexandria Montgomery-Smith", fee, "202280.BSAD.250.101");
        Assert.Equal("123456789", request.ChargeAccount);
        Assert.Equal("ALEXANDRIA MONTGOMER", request.CustomerName);
        Assert.Equal("80.BSAD.250.101", request.Course);
        Assert.Equal(ChargeType.body_GlCode, request.ChargeType);
        Assert.Equal("1", Assert.Single(request.Fees).Quantity);
        Assert.True(request.TaxExempt);
        Assert.Throws<ArgumentOutOfRangeException>(() => CreateTransactionRequestFactory.Create("1", "A", fee, "202"));
    }
}

public class SerializedCollectionTests
{
    [Fact]
    public void StudentStatesRoundTripAndKeepItemsOnBadInput()
    {
        var states = new StudentStateCollection();
        states.Add(new StudentState { Name = "tickets", Value = "International Flat Rate Ticket", Events = new List<StudentStateEvent> { new() { EventName = "Ticket Created", Detail = "42" } } });
        // Assigning Serialized from another collection rebuilds the items, including nested
        // Events.
        var copy = new StudentStateCollection { Serialized = states.Serialized };
        Assert.Equal("42", Assert.Single(Assert.Single(copy).Events).Detail);

        // An empty string leaves the current items. Malformed JSON throws and also leaves them, so
        // a failed load never empties the collection.
        copy.Serialized = "";
        Assert.Single(copy);
        Assert.ThrowsAny<Exception>(() => copy.Serialized = "{not json");
        Assert.Single(copy);
    }

    [Fact]
    public void CourseMaterialsRoundTripReplacingItems()
    {
        var materials = new CourseMaterialCollection { new CourseMaterial { Isbn = "1", Title = "A" }, new CourseMaterial { Isbn = "2" } };
        var copy = new CourseMaterialCollection { new CourseMaterial { Isbn = "old" } };
        // Here assigning Serialized replaces the existing "old" item instead of appending, and an
        // empty collection serializes to "[]".
        copy.Serialized = materials.Serialized;
        Assert.Equal(new[] { "1", "2" }, copy.Select(m => m.Isbn));
        Assert.Equal("[]", new CourseMaterialCollection().Serialized);
    }
}

public class HelperTests
{
    [Fact]
    public void GetArgumentReadsNamedOption()
    {
        // Option names match regardless of case, spaces around '=' are trimmed ("block = 2" gives
        // "2"), and an absent option gives null.
        var args = new[] { "charge-ten-percent", "term=243", "block = 2" };
        Assert.Equal("243", Arg.GetArgument(args, "TERM"));
        Assert.Equal("2", Arg.GetArgument(args, "block"));
        Assert.Null(Arg.GetArgument(args, "semester"));
    }

    [Fact]
    public void BetweenIncludesBothEndsAndRejectsReversedBounds()
    {
        var from = new DateTime(2025, 1, 1);
        var thru = new DateTime(2025, 1, 31);
        Assert.True(from.Between(from, thru));
        Assert.True(thru.Between(from, thru));
        // Both bounds are inclusive, so one tick past the end is already outside; bounds passed in
        // reverse order throw ArgumentException.
        Assert.False(thru.AddTicks(1).Between(from, thru));
        Assert.Throws<ArgumentException>(() => from.Between(thru, from));
    }
}

public class EnrolledCourseStatusTests
{
    /// <summary>
    /// Each adoption is for MATH 101 section 1 in term 243, the same section Request enrolls the
    /// student in.
    /// </summary>
    static AdoptionWithTextbook Adoption(string isbn, string title, string author = "Smith", string newClass = "100", bool digital = false) => new()
    {
        CourseRequestItem = new CourseRequestItem { Term = "243", Dept = "MATH", Course = "101", Section = "1" },
        Textbook = new Textbook { Isbn = isbn, Title = title, Author = author, NewClass = newClass, hasDigitalOption = digital },
    };

    static StudentEnrolledCourseStatusRequest Request(params string[] provided) => new()
    {
        Inumber = "111",
        Courses = new List<CourseData> { new() { Department = "MATH", Course = "101", Section = "1" } },
        ProvidedMaterials = provided.Select(i => new ProvidedMaterialsModel { Inumber = "111", Isbn = i, Title = "Given" }).ToList(),
    };

    [Fact]
    public void SortsAdoptionsIntoPhysicalDigitalAndMissing()
    {
        // Classification fixed by the assertions: P1 and P2 are required physical books. D1
        // (NewClass "220"), D2 (digital option) and E1 (listed as an ebook) are digital. N1
        // (author "NTR") and S1 land in no list. Of the required books, P1 was provided and is
        // satisfied, while P2 is missing, so the section is incomplete.
        var adoptions = new List<AdoptionWithTextbook>
        {
            Adoption("P1", "Algebra"),
            Adoption("P2", "Geometry"),
            Adoption("D1", "Access code", newClass: "220"),
            Adoption("D2", "Online text", digital: true),
            Adoption("E1", "Calculus"),
            Adoption("N1", "No text", author: "NTR"),
            Adoption("S1", "Estimated price"),
        };
        var business = new CourseMaterialsPortalBusiness();
        var status = Assert.Single(Assert.Single(business.GetStudentEnrolledCourseStatus(
            new List<StudentEnrolledCourseStatusRequest> { Request("P1") }, "243", adoptions, new List<Ebook> { new() { Isbn = "E1" } })).CourseStatus);

        Assert.Equal(new[] { "P1", "P2" }, status.RequiredIsbnList.Select(m => m.Isbn));
        Assert.Equal(new[] { "D1", "D2", "E1" }, status.DigitalIsbnList.Select(m => m.Isbn));
        Assert.Equal("220", status.DigitalIsbnList[0].ClassCode);
        Assert.Equal("P2", Assert.Single(status.MissingIsbnList).Isbn);
        Assert.Equal("P1", Assert.Single(status.SatisfiedIsbnList).Isbn);
        Assert.False(status.IsComplete);
        Assert.False(status.AllDigital);
        Assert.True(business.HasPhysicalBooks(new List<StudentEnrolledCourseStatus> { status }));
    }

    [Fact]
    public void SectionWithEveryBookProvidedOrNoAdoptionIsComplete()
    {
        var business = new CourseMaterialsPortalBusiness();
        var provided = Assert.Single(Assert.Single(business.GetStudentEnrolledCourseStatus(
            new List<StudentEnrolledCourseStatusRequest> { Request("P1") }, "243", new List<AdoptionWithTextbook> { Adoption("P1", "Algebra") }, new List<Ebook>())).CourseStatus);
        Assert.True(provided.IsComplete);
        Assert.False(provided.AllDigital);

        // Term 251 has no adoptions for the section, so the status counts as complete and
        // all-digital. HasPhysicalBooks is false across both statuses, although the first one
        // requires a physical book that was provided.
        var none = Assert.Single(Assert.Single(business.GetStudentEnrolledCourseStatus(
            new List<StudentEnrolledCourseStatusRequest> { Request() }, "251", new List<AdoptionWithTextbook> { Adoption("P1", "Algebra") }, new List<Ebook>())).CourseStatus);
        Assert.True(none.IsComplete && none.AllDigital);
        Assert.False(business.HasPhysicalBooks(new List<StudentEnrolledCourseStatus> { provided, none }));
    }
}

// Address validation through the courier stand-in library.
public class AddressValidationTests
{
    [Fact]
    public void AddressIsValidAcceptsShippableAndRefusesOthers()
    {
        var business = new CourseMaterialsPortalBusiness();
        var address = new Address { Street1 = "1 Main St", City = "Toronto", State = "ON", PostalCode = "M5V 2T6", Country = "Canada", CountryCode = "CA" };
        // A valid result carries the courier's address back with no messages. An empty postal code
        // gives no address and two messages, and the unknown country code "QQ" is refused as well.
        var valid = business.AddressIsValid(address);
        Assert.True(valid.AddressIsValid);
        Assert.Equal("M5V 2T6", valid.ValidAddress.PostalCode);
        Assert.Empty(valid.ValidationErrorMessages);

        address.PostalCode = "";
        var refused = business.AddressIsValid(address);
        Assert.False(refused.AddressIsValid);
        Assert.Null(refused.ValidAddress);
        Assert.Equal(2, refused.ValidationErrorMessages.Count);

        address.PostalCode = "12345";
        address.CountryCode = "QQ";
        Assert.False(business.AddressIsValid(address).AddressIsValid);
    }
}
