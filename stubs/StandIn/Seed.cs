// Stand-in server (see Program.cs): the seed data every stand-in service answers from.
using System.Text.Json;
using System.Text.Json.Serialization;

namespace StandIn;

public class Seed
{
    public List<SeedClient> Clients { get; set; } = new();
    public List<SeedSession> Sessions { get; set; } = new();
    public List<string> BillTypes { get; set; } = new();
    public List<SeedTuitionRate> TuitionRates { get; set; } = new();
    public List<SeedPerson> People { get; set; } = new();
    public List<SeedSemester> Semesters { get; set; } = new();
    public string ActiveTerm { get; set; }
    public string NextTerm { get; set; }
    public Dictionary<string, string> InternationalProperties { get; set; } = new();
    public List<SeedAdoption> Adoptions { get; set; } = new();
    public List<SeedEbook> Ebooks { get; set; } = new();
    public List<SeedProvidedMaterial> ProvidedMaterials { get; set; } = new();
    public SeedEllaBex EllaBex { get; set; } = new();
    public List<Pelvenor.UniverseLib.Model.Core.Transactions.Fee> Fees { get; set; } = new();

    public static Seed Load(string path) => JsonSerializer.Deserialize<Seed>(File.ReadAllText(path), new JsonSerializerOptions
    {
        PropertyNameCaseInsensitive = true,
        Converters = { new JsonStringEnumConverter() },
    });
}

public class SeedClient
{
    public string ClientId { get; set; }
    public string ClientSecret { get; set; }
}

public class SeedSession
{
    public int Year { get; set; }
    public Pelvenor.CourseMaterialsPortal.Business.PersonService.Session Session { get; set; }
    public string SessionCode { get; set; }
    public bool Current { get; set; }
}

public class SeedTuitionRate
{
    public string BillType { get; set; }
    public string SessionCode { get; set; }
    public int Year { get; set; }
    public decimal PerCreditAmount { get; set; }
}

/// <summary>Flag: DoesNotExist, DoNotGiveOutInfo or BannedFromCampus makes GetPerson fault with the person.</summary>
public class SeedPerson
{
    public int PersonId { get; set; }
    public string Username { get; set; }
    public string INumber { get; set; }
    public string Surname { get; set; }
    public string RestOfName { get; set; }
    public string PreferredName { get; set; }
    public string Email { get; set; }
    public bool HomeAddress { get; set; }
    public string BillType { get; set; }
    public string Flag { get; set; }
    public List<SeedClass> Classes { get; set; } = new();
}

public class SeedClass
{
    public int Year { get; set; }
    public Pelvenor.CourseMaterialsPortal.Business.PersonService.Session Session { get; set; }
    public string CourseNumber { get; set; }
    public string SectionNumber { get; set; }
    public decimal Credit { get; set; }
    public Pelvenor.CourseMaterialsPortal.Business.PersonService.SubSession SubSession { get; set; } = Pelvenor.CourseMaterialsPortal.Business.PersonService.SubSession.None;
    public DateTime? DropDate { get; set; }
    public DateTime? WaitlistDate { get; set; }
}

/// <summary>Dates are days from today, so the seed's semesters stay current.</summary>
public class SeedSemester
{
    public string TermToUse { get; set; }
    public int RegistrationStartDays { get; set; }
    public int AddDropDays { get; set; }
    public int SecondBlockStartDays { get; set; }
    public int SecondBlockAddDropDays { get; set; }
    public int PullDays { get; set; }
    public int ShipDays { get; set; }
}

public class SeedAdoption
{
    public string Term { get; set; }
    public string Dept { get; set; }
    public string Course { get; set; }
    public string Section { get; set; }
    public string RequirementCode { get; set; }
    public string Isbn { get; set; }
    public string Title { get; set; }
    public string Author { get; set; }
    public string NewClass { get; set; }
    public bool HasDigitalOption { get; set; }
}

public class SeedEbook
{
    public string Term { get; set; }
    public string Isbn { get; set; }
}

public class SeedProvidedMaterial
{
    public string Inumber { get; set; }
    public string Term { get; set; }
    public string Isbn { get; set; }
    public string Title { get; set; }
    public string Author { get; set; }
}
