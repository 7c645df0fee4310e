using Backend.Tests.Host;
using Pelvenor.CourseMaterialsPortal.Business;
using Pelvenor.CourseMaterialsPortal.Business.Helpers;
using Pelvenor.CourseMaterialsPortal.Business.Services;
using Pelvenor.CourseMaterialsPortal.Business.Tasks.GetTuitionRatesFromAccounting;
using AcademicSession = Pelvenor.CourseMaterialsPortal.Business.PersonService.AcademicSession;
using Session = Pelvenor.CourseMaterialsPortal.Business.PersonService.Session;
using Code = Pelvenor.CourseMaterialsPortal.Business.RegistrationService.Code;

namespace Backend.Tests;

// People, tuition and bill types, registration information and the registration side of terms
// through ServiceHelper's clients and the SOAP stand-in.
public class CampusServiceTests
{
    readonly CourseMaterialsPortalBusiness _business = new();
    static readonly AcademicSession Fall2024 = new() { Year = 2024, Session = Session.Fall, SessionCode = "FA" };

    public CampusServiceTests() => StandInHost.Start();

    [Fact]
    public void PeopleByUserNameINumberAndSeveral()
    {
        var ana = _business.GetPersonByUsername("asilva");
        Assert.Equal(("111111111", "Silva", "Ana", "asilva", false), (ana.INumber, ana.Surname, ana.RestOfName, ana.Email, ana.hasSecurityFlag));
        Assert.Equal("Mensah", _business.GetPortalPersonByInumber("222222222").Surname);
        Assert.Equal(new[] { "Silva", "Tanaka" }, _business.GetPortalPersonsByInumber(new List<string> { "111111111", "333333333" }).Select(p => p.Surname));
        Assert.Equal(new[] { "asilva" }, _business.GetStudentEmailAddresses("111111111"));
        Assert.NotNull(_business.GetPersonHomeAddressByInumber("111111111"));
        Assert.Null(_business.GetPersonHomeAddressByInumber("222222222"));
        var student = Assert.Single(_business.GetPersonsWithAcademicSummary(new List<string> { "111111111" }));
        Assert.Equal(("Silva", "INTLRATE", 6m), (student.Person.Surname, student.AcademicSummary.BillingType, student.AcademicSummary.CurrentCredits));
    }

    [Fact]
    public void FaultsGiveFlaggedPeopleAndNotFoundGivesNull()
    {
        var business = new PersonServiceBusiness(ServiceHelper.GetPersonServiceClient());
        Assert.Equal("Person Does Not Give Out Info", _business.GetPersonByUsername("lrossi").SecurityFlag);
        Assert.Equal(("Khan", "Person Banned From Campus"), (business.GetPortalPersonByInumber("555555555").Surname, business.GetPortalPersonByInumber("555555555").SecurityFlag));
        Assert.True(business.GetPersonByUsername("mgone").hasSecurityFlag);
        Assert.Equal("Person Does Not Exist", _business.GetPortalPersonByInumber("666666666").SecurityFlag);
        Assert.Null(_business.GetPersonByUsername("nobody"));
        Assert.Null(business.GetPortalPersonByInumber("999999999"));
        Assert.Empty(business.GetPortalPersonsByInumber(new List<string>()));
    }

    [Fact]
    public async Task PersonServiceBusinessOverServiceHelperClient()
    {
        var business = new PersonServiceBusiness(ServiceHelper.GetPersonServiceClient());
        Assert.Equal("Tanaka", business.GetPersonByUsername("ptanaka").Surname);
        Assert.Single(business.GetPortalPersonsByInumber(new List<string> { "111111111", "999999999" }));
        Assert.NotNull(business.GetPersonHomeAddressByInumber("333333333"));
        Assert.Equal("ONLNRATE", Assert.Single(await business.GetPersonsWithAcademicSummaryAsync(new List<string> { "222222222" })).AcademicSummary.BillingType);
    }

    [Fact]
    public void TuitionRatesAndBillTypes()
    {
        Assert.Equal(45m, _business.GetPerCreditTuitionRateForSession(Fall2024, "111111111"));
        Assert.Equal("ONLNRATE", _business.GetTuitionRateForSession(Fall2024, "222222222").BillType);
        Assert.Equal(120m, _business.GetGeneralTuitionRateForSession("STANDARD", Fall2024, 2024).PerCreditAmount);
        Assert.Null(_business.GetGeneralTuitionRateForSession("UNKNOWN", Fall2024, 2024).PerCreditAmount);
        var codes = new List<Code> { new() { CodeValue = "INTLRATE" }, new() { CodeValue = "STANDARD" }, new() { CodeValue = "ONLNRATE" }, new() { CodeValue = "UNKNOWN" } };
        Assert.Equal(new[] { "INTLRATE", "ONLNRATE" }, _business.GetTuitionRatesByCodesAndSessionLessThanOrEqualToRate(codes, "FA", 2024, 45m).Select(r => r.BillType));
        Assert.Empty(_business.GetTuitionRatesByCodesAndSessionLessThanOrEqualToRate(new List<Code>(), "FA", 2024, 45m));
    }

    [Fact]
    public void AccountingServiceBusinessLeavesOnlnhighWithoutRate()
    {
        var business = new AccountingServiceBusiness(new TermService(ServiceHelper.GetRegistrationServiceClient()), ServiceHelper.GetAccountingServiceClient());
        Assert.Equal("INTLRATE", business.GetBillTypeForSession(Fall2024, "111111111"));
        Assert.Equal(40m, business.GetPerCreditTuitionRateForSession(Fall2024, "222222222"));
        Assert.Null(business.GetPerCreditTuitionRateForSession(Fall2024, "333333333"));
        Assert.Equal(44m, business.GetTuitionRateForSession(Fall2024, "333333333").PerCreditAmount);
        Assert.Equal(41m, business.GetGeneralTuitionRateForSession("ONLNRATE", new AcademicSession { Year = 2024, SessionCode = "WI" }, 2025).PerCreditAmount);
        Assert.Single(business.GetTuitionRatesByCodesAndSessionLessThanOrEqualToRate(new List<Code> { new() { CodeValue = "ONLNRATE" }, new() { CodeValue = "STANDARD" } }, "FA", 2024, 45m));
    }

    [Fact]
    public async Task TuitionRatesFromAccountingTask()
    {
        var task = new GetTuitionRatesFromAccountingTask(ServiceHelper.GetAccountingServiceClient());
        var response = await task.RunAsync(new GetTuitionRatesFromAccountingTaskRequest { TuitionRates = new[] { "INTLRATE", "STANDARD" }, SessionCode = "WI", Year = 2025 });
        Assert.Equal(new decimal?[] { 46m, 125m }, response.TuitionRates.Select(r => r.PerCreditAmount));
    }

    [Fact]
    public void RegistrationInformation()
    {
        Assert.Equal(new[] { "111111111", "222222222", "333333333", "444444444" }, _business.GetAllEnrolledStudents(Fall2024).OrderBy(i => i));
        Assert.Equal("333333333", Assert.Single(_business.GetAllEnrolledStudents(new AcademicSession { Year = 2025, Session = Session.Winter })));
        Assert.Equal(4, _business.GetBillTypes().Count);
        Assert.Equal(new[] { "MATH 108", "BIO  101" }, _business.GetCurrentClassesForStudent("111111111").Select(c => c.ClassSection.Course.CourseNumber));
        Assert.Equal("ONLNRATE", Assert.Single(_business.GetAcademicSessionsForCurrentSession(new List<string> { "222222222" })).BillingType);

        var session = _business.GetSessionFromTerm("243", ServiceHelper.GetRegistrationServiceClient());
        Assert.Equal((2024, Session.Fall, "FA"), (session.Year, session.Session, session.SessionCode));
    }

    [Fact]
    public void RegistrationServiceBusinessOverServiceHelperClient()
    {
        var client = ServiceHelper.GetRegistrationServiceClient();
        var business = new RegistrationServiceBusiness(client, new TermService(client));
        Assert.Equal("WI", business.GetNextSession("251").SessionCode);
        Assert.Contains("444444444", business.GetAllEnrolledStudents(Fall2024));
        Assert.Contains("STANDARD", business.GetBillTypes().Select(c => c.CodeValue));
        Assert.Equal("ENG  150", Assert.Single(business.GetCurrentClassesForStudent("333333333")).ClassSection.Course.CourseNumber);
        Assert.Equal(2, business.GetAcademicSummariesForCurrentSession(new List<string> { "111111111", "333333333" }).Count);
    }

    [Fact]
    public void MockPersonStandsInForTheLookups()
    {
        var mock = new CourseMaterialsPortalBusinessMockPerson();
        Assert.Equal(("123456789", "None"), (mock.GetPersonByUsername("anyone").INumber, mock.GetPersonByUsername("anyone").SecurityFlag));
        Assert.Equal(2016, mock.GetNextSession().Year);
        Assert.Equal("Silva", mock.GetPortalPersonByInumber("111111111").Surname);
    }
}
