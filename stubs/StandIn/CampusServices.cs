// Stand-in server (see Program.cs): the operations of the person, registration and accounting
// services that the back end calls, answered from the seed.
using System.ServiceModel;
using Pelvenor.CourseMaterialsPortal.Business.AccountingService;
using Pelvenor.CourseMaterialsPortal.Business.PersonService;
using Code = Pelvenor.CourseMaterialsPortal.Business.RegistrationService.Code;
using PersonRegistration = Pelvenor.CourseMaterialsPortal.Business.RegistrationService.PersonRegistration;
using PersonRegistrationFilter = Pelvenor.CourseMaterialsPortal.Business.RegistrationService.PersonRegistrationFilter;
using RegistrationSession = Pelvenor.CourseMaterialsPortal.Business.RegistrationService.Session;
using RegistrationSummary = Pelvenor.CourseMaterialsPortal.Business.RegistrationService.AcademicSummary;

namespace StandIn;

public class PersonStandIn(Seed seed)
{
    SeedPerson Find(PersonIdentifier id) =>
        seed.People.FirstOrDefault(p => (id.INumber != null && p.INumber == id.INumber) || (id.Username != null && p.Username == id.Username))
        ?? throw new FaultException<PersonNotFoundFault>(new PersonNotFoundFault(), "Person not found");

    static Person ToPerson(SeedPerson p) => new()
    {
        PersonID = p.PersonId, INumber = p.INumber, Surname = p.Surname, RestOfName = p.RestOfName,
        PreferredName = p.PreferredName, Email = p.Email,
    };

    public Person GetPerson(PersonIdentifier personIdentifier)
    {
        var found = Find(personIdentifier);
        var person = ToPerson(found);
        switch (found.Flag)
        {
            case "DoesNotExist": throw new FaultException<PersonDoesNotExistFault>(new PersonDoesNotExistFault { Person = person }, "Person does not exist");
            case "DoNotGiveOutInfo": throw new FaultException<PersonDoNotGiveOutInfoFault>(new PersonDoNotGiveOutInfoFault { Person = person }, "Person does not give out info");
            case "BannedFromCampus": throw new FaultException<PersonBannedFromCampusFault>(new PersonBannedFromCampusFault { Person = person }, "Person banned from campus");
        }
        return person;
    }

    public int GetPersonId(PersonIdentifier personIdentifier) => Find(personIdentifier).PersonId;

    public List<Person> GetPersons(List<PersonIdentifier> personIdentifiers) =>
        personIdentifiers.Select(id => seed.People.FirstOrDefault(p => p.INumber == id.INumber || p.Username == id.Username))
            .Where(p => p != null).Select(ToPerson).ToList();

    public Address GetPersonAddress(int personID, AddressType addressType) =>
        seed.People.Any(p => p.PersonId == personID && p.HomeAddress) ? new Address() : null;

    public List<Email> GetPersonEmailAddresses(int personID) =>
        seed.People.Where(p => p.PersonId == personID && p.Email != null).Select(p => new Email { EmailAddress = p.Email }).ToList();

    public List<Student> GetFilteredStudents(PersonFilter personFilter, StudentInfoFilter studentInfoFilter) =>
        seed.People.Where(p => studentInfoFilter.StudentINumbers.Contains(p.INumber)).Select(p => new Student
        {
            Person = ToPerson(p),
            AcademicSummary = studentInfoFilter.ExcludeAcademicSummary ? null : new AcademicSummary
            {
                INumber = p.INumber, BillingType = p.BillType, CurrentCredits = RegistrationStandIn.CurrentClasses(seed, p).Sum(c => c.Credit),
            },
        }).ToList();
}

public class RegistrationStandIn(Seed seed)
{
    public AcademicSession GetAcademicSession(int year, RegistrationSession session) =>
        seed.Sessions.Where(s => s.Year == year && (int)s.Session == (int)session).Select(ToSession).FirstOrDefault();

    static AcademicSession ToSession(SeedSession s) => new() { Year = s.Year, Session = s.Session, SessionCode = s.SessionCode };

    static PersonClass ToClass(SeedPerson person, SeedClass c) => new()
    {
        INumber = person.INumber,
        Credit = c.Credit,
        AcademicSession = new AcademicSession { Year = c.Year, Session = c.Session },
        ClassSection = new Section
        {
            Course = new Course { CourseNumber = c.CourseNumber }, SectionNumber = c.SectionNumber,
            Year = c.Year, Session = c.Session, SubSession = c.SubSession,
        },
    };

    internal static IEnumerable<SeedClass> CurrentClasses(Seed seed, SeedPerson person) =>
        person.Classes.Where(c => seed.Sessions.Any(s => s.Current && s.Year == c.Year && s.Session == c.Session));

    IEnumerable<(SeedPerson Person, SeedClass Class)> ClassesIn(int year, Session session) =>
        seed.People.SelectMany(p => p.Classes.Where(c => c.Year == year && c.Session == session && c.DropDate == null).Select(c => (p, c)));

    public List<string> GetEnrolledPersons(AcademicSession academicSession) =>
        ClassesIn(academicSession.Year, academicSession.Session).Select(x => x.Person.INumber).Distinct().ToList();

    public List<PersonClass> GetPersonCurrentClasses(string iNumber) =>
        seed.People.Where(p => p.INumber == iNumber).SelectMany(p => CurrentClasses(seed, p).Select(c => ToClass(p, c))).ToList();

    public List<PersonClass> GetPersonClassesForTerm(string iNumber, AcademicSession academicSession) =>
        ClassesIn(academicSession.Year, academicSession.Session).Where(x => x.Person.INumber == iNumber).Select(x => ToClass(x.Person, x.Class)).ToList();

    public List<PersonClass> GetPersonsClassesForTerm(int year, RegistrationSession session) =>
        ClassesIn(year, (Session)(int)session).Select(x => ToClass(x.Person, x.Class)).ToList();

    public List<RegistrationSummary> GetPersonsAcademicSummaries(List<string> iNumbers) =>
        seed.People.Where(p => iNumbers.Contains(p.INumber)).Select(p => new RegistrationSummary
        {
            INumber = p.INumber, BillingType = p.BillType, CurrentCredits = CurrentClasses(seed, p).Sum(c => c.Credit),
        }).ToList();

    public List<Code> GetValidBillingTypes() => seed.BillTypes.Select(b => new Code { CodeValue = b }).ToList();

    public List<PersonRegistration> GetFilteredPersonRegistrations(PersonRegistrationFilter filter) =>
        seed.People.Where(p => filter.INumbers.Contains(p.INumber))
            .SelectMany(p => p.Classes
                .Where(c => c.DropDate == null ? filter.IncludeIfClassStatusIsEnrolled : filter.IncludeIfWithdrawn)
                .Select(c => new PersonRegistration { PersonClass = ToClass(p, c), DropDate = c.DropDate, WaitlistDate = c.WaitlistDate }))
            .ToList();
}

public class AccountingStandIn(Seed seed)
{
    /// <summary>A bill type with no rate for the session gives a rate with no amount.</summary>
    public TuitionRate GetTuitionRate(string billType, bool ldsRate, string sessionCode, int year) => new()
    {
        BillType = billType,
        PerCreditAmount = seed.TuitionRates.FirstOrDefault(r => r.BillType == billType && r.SessionCode == sessionCode && r.Year == year)?.PerCreditAmount,
    };

    public TuitionRate GetChargedOrCurrentTuitionRateForTerm(string iNumber, string semesterCode, int schoolYear)
    {
        var person = seed.People.FirstOrDefault(p => p.INumber == iNumber)
            ?? throw new FaultException("No student " + iNumber);
        return GetTuitionRate(person.BillType, true, semesterCode, schoolYear);
    }
}
