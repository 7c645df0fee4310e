// Person v6 data contracts that IPersonService and the business code name (only the members the code uses).
namespace Pelvenor.CourseMaterialsPortal.Business.PersonService {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AcademicStanding", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum AcademicStanding : int {
        [System.Runtime.Serialization.EnumMemberAttribute()] AcademicProbation = 0,
        [System.Runtime.Serialization.EnumMemberAttribute()] AcademicSuspension = 1,
        [System.Runtime.Serialization.EnumMemberAttribute()] Admitted = 2,
        [System.Runtime.Serialization.EnumMemberAttribute()] Dismissal = 3,
        [System.Runtime.Serialization.EnumMemberAttribute()] Graduated = 4,
        [System.Runtime.Serialization.EnumMemberAttribute()] Pending = 5,
        [System.Runtime.Serialization.EnumMemberAttribute()] Satisfactory = 6,
        [System.Runtime.Serialization.EnumMemberAttribute()] Warning = 7,
        [System.Runtime.Serialization.EnumMemberAttribute()] Withdrawn = 8,
        [System.Runtime.Serialization.EnumMemberAttribute()] Other = 9,
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Account", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class Account { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Address", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class Address { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AddressFault", Namespace="http://schemas.pelvenor.edu/Utilities/v1")]
    public partial class AddressFault { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AddressType", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public enum AddressType : int {
        [System.Runtime.Serialization.EnumMemberAttribute()] Home = 0,
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CitizenshipType", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class CitizenshipType { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Cluster", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class Cluster { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Country", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class Country { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CourseArea", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class CourseArea { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CourseFee", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class CourseFee { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CourseHistory", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class CourseHistory { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CourseLevel", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum CourseLevel : int {
        [System.Runtime.Serialization.EnumMemberAttribute()] LowerDivision = 0,
        [System.Runtime.Serialization.EnumMemberAttribute()] UpperDivision = 1,
        [System.Runtime.Serialization.EnumMemberAttribute()] Other = 2,
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CourseRepeatType", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum CourseRepeatType : int {
        [System.Runtime.Serialization.EnumMemberAttribute()] None = 0,
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CurrentProgramEnrollmentStatus", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum CurrentProgramEnrollmentStatus : int {
        [System.Runtime.Serialization.EnumMemberAttribute()] Unknown = 0,
        [System.Runtime.Serialization.EnumMemberAttribute()] New = 1,
        [System.Runtime.Serialization.EnumMemberAttribute()] Hold = 2,
        [System.Runtime.Serialization.EnumMemberAttribute()] Continuing = 3,
        [System.Runtime.Serialization.EnumMemberAttribute()] MissionaryDeferred = 4,
        [System.Runtime.Serialization.EnumMemberAttribute()] NoShow = 5,
        [System.Runtime.Serialization.EnumMemberAttribute()] Graduated = 6,
        [System.Runtime.Serialization.EnumMemberAttribute()] Returning = 7,
        [System.Runtime.Serialization.EnumMemberAttribute()] Withdrawn = 8,
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CurrentWardOptions", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class CurrentWardOptions { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Degree", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class Degree { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="EcclesiasticalInformation", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class EcclesiasticalInformation { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Email", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class Email {
        [System.Runtime.Serialization.DataMemberAttribute()] public string EmailAddress { get; set; }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="EmailAddressType", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class EmailAddressType { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Emphasis", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class Emphasis { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="EmployeeFilter", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class EmployeeFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="EmployeeInfo", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class EmployeeInfo { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Ethnicity", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class Ethnicity { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="InvalidCountryFault", Namespace="http://schemas.pelvenor.edu/Person/v6")]
    public partial class InvalidCountryFault { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="InvalidEthnicityFault", Namespace="http://schemas.pelvenor.edu/Person/v6")]
    public partial class InvalidEthnicityFault { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="InvalidLanguageFault", Namespace="http://schemas.pelvenor.edu/Person/v6")]
    public partial class InvalidLanguageFault { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="InvalidVisaFault", Namespace="http://schemas.pelvenor.edu/Person/v6")]
    public partial class InvalidVisaFault { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Language", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class Language { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Leave", Namespace="http://schemas.pelvenor.edu/HumanResources/v2")]
    public partial class Leave { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="MajorMinor", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class MajorMinor { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Person", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class Person {
        [System.Runtime.Serialization.DataMemberAttribute()] public int PersonID { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string INumber { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string Surname { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string RestOfName { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string PreferredName { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string Email { get; set; }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonAlreadyExistsFault", Namespace="http://schemas.pelvenor.edu/Person/v6")]
    public partial class PersonAlreadyExistsFault { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonBannedFromCampusFault", Namespace="http://schemas.pelvenor.edu/Person/v6")]
    public partial class PersonBannedFromCampusFault {
        [System.Runtime.Serialization.DataMemberAttribute()] public Person Person { get; set; }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonDeceasedFault", Namespace="http://schemas.pelvenor.edu/Person/v6")]
    public partial class PersonDeceasedFault { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonDoNotGiveOutInfoFault", Namespace="http://schemas.pelvenor.edu/Person/v6")]
    public partial class PersonDoNotGiveOutInfoFault {
        [System.Runtime.Serialization.DataMemberAttribute()] public Person Person { get; set; }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonDoesNotExistFault", Namespace="http://schemas.pelvenor.edu/Person/v6")]
    public partial class PersonDoesNotExistFault {
        [System.Runtime.Serialization.DataMemberAttribute()] public Person Person { get; set; }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonEmployeeInfo", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class PersonEmployeeInfo { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonExtension", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class PersonExtension { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonFault", Namespace="http://schemas.pelvenor.edu/Person/v6")]
    public partial class PersonFault { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonFilter", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class PersonFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonHold", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class PersonHold { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonIdentifier", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class PersonIdentifier {
        [System.Runtime.Serialization.DataMemberAttribute()] public string INumber { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string Username { get; set; }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonInfo", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class PersonInfo { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonMergedFault", Namespace="http://schemas.pelvenor.edu/Person/v6")]
    public partial class PersonMergedFault { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonNotFoundFault", Namespace="http://schemas.pelvenor.edu/Person/v6")]
    public partial class PersonNotFoundFault { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Phone", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class Phone { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PotentialDuplicatesCriteria", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class PotentialDuplicatesCriteria { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PotentialRelative", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class PotentialRelative { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Relative", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class Relative { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="State", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class State { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Status", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class Status { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Student", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class Student {
        [System.Runtime.Serialization.DataMemberAttribute()] public Person Person { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public AcademicSummary AcademicSummary { get; set; }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="StudentFilter", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class StudentFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="StudentInfoFilter", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class StudentInfoFilter {
        [System.Runtime.Serialization.DataMemberAttribute()] public bool ExcludeAcademicSummary { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool ExcludeAddresses { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool ExcludeEmailAddresses { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool ExcludeHighSchoolInformation { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool ExcludeHolds { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool ExcludePersonExtension { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool ExcludePhones { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool ExcludePhoto { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool ExcludePreviousNames { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool ExcludeRelatives { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool ExcludeStudentRoles { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public System.Collections.Generic.List<string> StudentINumbers { get; set; }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="UpdateRelativesResponse", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class UpdateRelativesResponse { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Visa", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public partial class Visa { }
}
