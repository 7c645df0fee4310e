using System.CodeDom.Compiler;
using System.Collections.Generic;
using System.ServiceModel;
using System.Threading.Tasks;
using Pelvenor.CourseMaterialsPortal.Business.PersonService;

namespace Pelvenor.CourseMaterialsPortal.Business.PersonService
{
    [GeneratedCode("System.ServiceModel", "4.0.0.0")]
    [ServiceContract(Namespace = "http://www.pelvenor.edu/Person/v6", ConfigurationName = "PersonService.IPersonService")]
    public interface IPersonService
    {
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/Ping", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/PingResponse")]
        bool Ping();
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/Ping", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/PingResponse")]
        Task<bool> PingAsync();

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetInternationalStudents", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetInternationalStudentsResponse")]
        List<Person> GetInternationalStudents();
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetInternationalStudents", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetInternationalStudentsResponse")]
        Task<List<Person>> GetInternationalStudentsAsync();

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithSurnameLike", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithSurnameLikeResponse")]
        List<Person> GetPersonsWithSurnameLike(string surname);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithSurnameLike", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithSurnameLikeResponse")]
        Task<List<Person>> GetPersonsWithSurnameLikeAsync(string surname);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithNameLikeAndIncludeRestricted", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithNameLikeAndIncludeRestrictedResponse")]
        List<Person> GetPersonsWithNameLikeAndIncludeRestricted(string surname, string restOfName);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithNameLikeAndIncludeRestricted", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithNameLikeAndIncludeRestrictedResponse")]
        Task<List<Person>> GetPersonsWithNameLikeAndIncludeRestrictedAsync(string surname, string restOfName);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithNameLike", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithNameLikeResponse")]
        List<Person> GetPersonsWithNameLike(string surname, string restOfName);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithNameLike", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithNameLikeResponse")]
        Task<List<Person>> GetPersonsWithNameLikeAsync(string surname, string restOfName);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithNameLikeWithLimit", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithNameLikeWithLimitResponse")]
        List<Person> GetPersonsWithNameLikeWithLimit(string surname, string restOfName, int limit);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithNameLikeWithLimit", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithNameLikeWithLimitResponse")]
        Task<List<Person>> GetPersonsWithNameLikeWithLimitAsync(string surname, string restOfName, int limit);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsAtLocalAddress", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsAtLocalAddressResponse")]
        List<Person> GetPersonsAtLocalAddress(string address);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsAtLocalAddress", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsAtLocalAddressResponse")]
        Task<List<Person>> GetPersonsAtLocalAddressAsync(string address);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetCurrentHousingEligibleStudentIDs", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetCurrentHousingEligibleStudentIDsResponse")]
        List<int> GetCurrentHousingEligibleStudentIDs();
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetCurrentHousingEligibleStudentIDs", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetCurrentHousingEligibleStudentIDsResponse")]
        Task<List<int>> GetCurrentHousingEligibleStudentIDsAsync();

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonName", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonNameResponse")]
        string GetPersonName(PersonIdentifier personIdentifier, NameFormat nameFormat);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonName", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonNameResponse")]
        Task<string> GetPersonNameAsync(PersonIdentifier personIdentifier, NameFormat nameFormat);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonPreviousName", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonPreviousNameResponse")]
        string GetPersonPreviousName(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonPreviousName", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonPreviousNameResponse")]
        Task<string> GetPersonPreviousNameAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonNoDB", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonNoDBResponse")]
        Person GetPersonNoDB();
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonNoDB", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonNoDBResponse")]
        Task<Person> GetPersonNoDBAsync();

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPerson", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonResponse")]
        [FaultContract(typeof(PersonNotFoundFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonPersonNotFoundFaultFault", Name = "PersonNotFoundFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonDoesNotExistFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonPersonDoesNotExistFaultFault", Name = "PersonDoesNotExistFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonDoNotGiveOutInfoFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonPersonDoNotGiveOutInfoFaultFault", Name = "PersonDoNotGiveOutInfoFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonDeceasedFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonPersonDeceasedFaultFault", Name = "PersonDeceasedFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonBannedFromCampusFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonPersonBannedFromCampusFaultFault", Name = "PersonBannedFromCampusFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonMergedFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonPersonMergedFaultFault", Name = "PersonMergedFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonPersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        Person GetPerson(PersonIdentifier personIdentifier);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPerson", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonResponse")]
        Task<Person> GetPersonAsync(PersonIdentifier personIdentifier);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonExtension", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonExtensionResponse")]
        [FaultContract(typeof(PersonNotFoundFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonExtensionPersonNotFoundFaultFault", Name = "PersonNotFoundFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonExtensionPersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        PersonExtension GetPersonExtension(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonExtension", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonExtensionResponse")]
        Task<PersonExtension> GetPersonExtensionAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonId", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonIdResponse")]
        [FaultContract(typeof(PersonNotFoundFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonIdPersonNotFoundFaultFault", Name = "PersonNotFoundFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonIdPersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        int GetPersonId(PersonIdentifier personIdentifier);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonId", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonIdResponse")]
        Task<int> GetPersonIdAsync(PersonIdentifier personIdentifier);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonIdentifiers", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonIdentifiersResponse")]
        PersonIdentifier GetPersonIdentifiers(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonIdentifiers", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonIdentifiersResponse")]
        Task<PersonIdentifier> GetPersonIdentifiersAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithLocalAddress", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithLocalAddressResponse")]
        List<string> GetPersonsWithLocalAddress();
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithLocalAddress", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithLocalAddressResponse")]
        Task<List<string>> GetPersonsWithLocalAddressAsync();

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetFilteredPersonsInfo", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetFilteredPersonsInfoResponse")]
        List<PersonInfo> GetFilteredPersonsInfo(PersonFilter personFilter, StudentFilter studentFilter);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetFilteredPersonsInfo", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetFilteredPersonsInfoResponse")]
        Task<List<PersonInfo>> GetFilteredPersonsInfoAsync(PersonFilter personFilter, StudentFilter studentFilter);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetFilteredPersons", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetFilteredPersonsResponse")]
        List<Person> GetFilteredPersons(PersonFilter personFilter, StudentFilter studentFilter);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetFilteredPersons", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetFilteredPersonsResponse")]
        Task<List<Person>> GetFilteredPersonsAsync(PersonFilter personFilter, StudentFilter studentFilter);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSpouse", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSpouseResponse")]
        [FaultContract(typeof(PersonNotFoundFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSpousePersonNotFoundFaultFault", Name = "PersonNotFoundFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonDoesNotExistFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSpousePersonDoesNotExistFaultFault", Name = "PersonDoesNotExistFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonDoNotGiveOutInfoFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSpousePersonDoNotGiveOutInfoFaultFault", Name = "PersonDoNotGiveOutInfoFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonDeceasedFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSpousePersonDeceasedFaultFault", Name = "PersonDeceasedFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonBannedFromCampusFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSpousePersonBannedFromCampusFaultFault", Name = "PersonBannedFromCampusFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonMergedFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSpousePersonMergedFaultFault", Name = "PersonMergedFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSpousePersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        Person GetPersonSpouse(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSpouse", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSpouseResponse")]
        Task<Person> GetPersonSpouseAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonRelatives", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonRelativesResponse")]
        List<Relative> GetPersonRelatives(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonRelatives", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonRelativesResponse")]
        Task<List<Relative>> GetPersonRelativesAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonWithRoles", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonWithRolesResponse")]
        [FaultContract(typeof(PersonNotFoundFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonWithRolesPersonNotFoundFaultFault", Name = "PersonNotFoundFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonDoesNotExistFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonWithRolesPersonDoesNotExistFaultFault", Name = "PersonDoesNotExistFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonDoNotGiveOutInfoFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonWithRolesPersonDoNotGiveOutInfoFaultFault", Name = "PersonDoNotGiveOutInfoFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonDeceasedFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonWithRolesPersonDeceasedFaultFault", Name = "PersonDeceasedFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonBannedFromCampusFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonWithRolesPersonBannedFromCampusFaultFault", Name = "PersonBannedFromCampusFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonMergedFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonWithRolesPersonMergedFaultFault", Name = "PersonMergedFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonWithRolesPersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        Person GetPersonWithRoles(PersonIdentifier personIdentifier);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonWithRoles", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonWithRolesResponse")]
        Task<Person> GetPersonWithRolesAsync(PersonIdentifier personIdentifier);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithRoles", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithRolesResponse")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithRolesPersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        List<Person> GetPersonsWithRoles(List<PersonIdentifier> personIdentifiers);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithRoles", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithRolesResponse")]
        Task<List<Person>> GetPersonsWithRolesAsync(List<PersonIdentifier> personIdentifiers);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersons", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsResponse")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsPersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        List<Person> GetPersons(List<PersonIdentifier> personIdentifiers);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersons", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsResponse")]
        Task<List<Person>> GetPersonsAsync(List<PersonIdentifier> personIdentifiers);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsInfo", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsInfoResponse")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsInfoPersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        List<PersonInfo> GetPersonsInfo(List<PersonIdentifier> personIdentifiers);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsInfo", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsInfoResponse")]
        Task<List<PersonInfo>> GetPersonsInfoAsync(List<PersonIdentifier> personIdentifiers);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsInfoWithRoles", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsInfoWithRolesResponse")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsInfoWithRolesPersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        List<PersonInfo> GetPersonsInfoWithRoles(List<PersonIdentifier> personIdentifiers);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsInfoWithRoles", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsInfoWithRolesResponse")]
        Task<List<PersonInfo>> GetPersonsInfoWithRolesAsync(List<PersonIdentifier> personIdentifiers);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEnterpriseRoles", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEnterpriseRolesResponse")]
        List<Role> GetPersonEnterpriseRoles(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEnterpriseRoles", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEnterpriseRolesResponse")]
        Task<List<Role>> GetPersonEnterpriseRolesAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetCampusEmailAddressesStartingWith", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetCampusEmailAddressesStartingWithResponse")]
        List<string> GetCampusEmailAddressesStartingWith(string campusEmail);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetCampusEmailAddressesStartingWith", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetCampusEmailAddressesStartingWithResponse")]
        Task<List<string>> GetCampusEmailAddressesStartingWithAsync(string campusEmail);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonAddresses", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonAddressesResponse")]
        List<Address> GetPersonAddresses(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonAddresses", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonAddressesResponse")]
        Task<List<Address>> GetPersonAddressesAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEmailAddress", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEmailAddressResponse")]
        Email GetPersonEmailAddress(int personID, EmailAddressType emailAddressType);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEmailAddress", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEmailAddressResponse")]
        Task<Email> GetPersonEmailAddressAsync(int personID, EmailAddressType emailAddressType);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEmailAddresses", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEmailAddressesResponse")]
        List<Email> GetPersonEmailAddresses(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEmailAddresses", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEmailAddressesResponse")]
        Task<List<Email>> GetPersonEmailAddressesAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonPhone", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonPhoneResponse")]
        Phone GetPersonPhone(int personID, PhoneType phoneType);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonPhone", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonPhoneResponse")]
        Task<Phone> GetPersonPhoneAsync(int personID, PhoneType phoneType);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonPhones", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonPhonesResponse")]
        List<Phone> GetPersonPhones(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonPhones", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonPhonesResponse")]
        Task<List<Phone>> GetPersonPhonesAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonAddress", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonAddressResponse")]
        Address GetPersonAddress(int personID, AddressType addressType);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonAddress", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonAddressResponse")]
        Task<Address> GetPersonAddressAsync(int personID, AddressType addressType);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonPhoto", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonPhotoResponse")]
        byte[] GetPersonPhoto(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonPhoto", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonPhotoResponse")]
        Task<byte[]> GetPersonPhotoAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetAddresses", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetAddressesResponse")]
        List<Address> GetAddresses(AddressType addressType);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetAddresses", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetAddressesResponse")]
        Task<List<Address>> GetAddressesAsync(AddressType addressType);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetCountries", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetCountriesResponse")]
        List<Country> GetCountries();
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetCountries", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetCountriesResponse")]
        Task<List<Country>> GetCountriesAsync();

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStatesForCountry", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStatesForCountryResponse")]
        List<State> GetStatesForCountry(string countryCode);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStatesForCountry", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStatesForCountryResponse")]
        Task<List<State>> GetStatesForCountryAsync(string countryCode);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetValidLanguages", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetValidLanguagesResponse")]
        List<Language> GetValidLanguages();
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetValidLanguages", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetValidLanguagesResponse")]
        Task<List<Language>> GetValidLanguagesAsync();

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetValidVisas", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetValidVisasResponse")]
        List<Visa> GetValidVisas();
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetValidVisas", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetValidVisasResponse")]
        Task<List<Visa>> GetValidVisasAsync();

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetValidCitizenshipTypes", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetValidCitizenshipTypesResponse")]
        List<CitizenshipType> GetValidCitizenshipTypes();
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetValidCitizenshipTypes", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetValidCitizenshipTypesResponse")]
        Task<List<CitizenshipType>> GetValidCitizenshipTypesAsync();

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetValidEthnicities", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetValidEthnicitiesResponse")]
        List<Ethnicity> GetValidEthnicities();
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetValidEthnicities", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetValidEthnicitiesResponse")]
        Task<List<Ethnicity>> GetValidEthnicitiesAsync();

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPotentialDuplicates", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPotentialDuplicatesResponse")]
        List<PersonInfo> GetPotentialDuplicates(PotentialDuplicatesCriteria criteria);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPotentialDuplicates", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPotentialDuplicatesResponse")]
        Task<List<PersonInfo>> GetPotentialDuplicatesAsync(PotentialDuplicatesCriteria criteria);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetValidPersonStatuses", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetValidPersonStatusesResponse")]
        List<Status> GetValidPersonStatuses();
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetValidPersonStatuses", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetValidPersonStatusesResponse")]
        Task<List<Status>> GetValidPersonStatusesAsync();

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetMergedINumbersInDateRange", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetMergedINumbersInDateRangeResponse")]
        List<string> GetMergedINumbersInDateRange(System.DateTime fromDate, System.DateTime toDate);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetMergedINumbersInDateRange", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetMergedINumbersInDateRangeResponse")]
        Task<List<string>> GetMergedINumbersInDateRangeAsync(System.DateTime fromDate, System.DateTime toDate);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetNextCampusAssignedSSN", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetNextCampusAssignedSSNResponse")]
        string GetNextCampusAssignedSSN();
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetNextCampusAssignedSSN", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetNextCampusAssignedSSNResponse")]
        Task<string> GetNextCampusAssignedSSNAsync();

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonalAccountBalances", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonalAccountBalancesResponse")]
        List<Account> GetPersonalAccountBalances(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonalAccountBalances", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonalAccountBalancesResponse")]
        Task<List<Account>> GetPersonalAccountBalancesAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetBalanceSummary", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetBalanceSummaryResponse")]
        decimal GetBalanceSummary(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetBalanceSummary", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetBalanceSummaryResponse")]
        Task<decimal> GetBalanceSummaryAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetInvalidPersons", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetInvalidPersonsResponse")]
        List<Person> GetInvalidPersons(string username, string email);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetInvalidPersons", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetInvalidPersonsResponse")]
        Task<List<Person>> GetInvalidPersonsAsync(string username, string email);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEmployeeInformation", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEmployeeInformationResponse")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEmployeeInformationPersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        EmployeeInfo GetPersonEmployeeInformation(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEmployeeInformation", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEmployeeInformationResponse")]
        Task<EmployeeInfo> GetPersonEmployeeInformationAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonWithEmployeeInformation", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonWithEmployeeInformationResponse")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonWithEmployeeInformationPersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        PersonEmployeeInfo GetPersonWithEmployeeInformation(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonWithEmployeeInformation", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonWithEmployeeInformationResponse")]
        Task<PersonEmployeeInfo> GetPersonWithEmployeeInformationAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithEmployeeInformation", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithEmployeeInformationResponse")]
        List<PersonEmployeeInfo> GetPersonsWithEmployeeInformation(PersonFilter personFilter, EmployeeFilter employeeFilter);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithEmployeeInformation", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsWithEmployeeInformationResponse")]
        Task<List<PersonEmployeeInfo>> GetPersonsWithEmployeeInformationAsync(PersonFilter personFilter, EmployeeFilter employeeFilter);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSupervisors", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSupervisorsResponse")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSupervisorsPersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        List<PersonEmployeeInfo> GetPersonSupervisors(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSupervisors", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSupervisorsResponse")]
        Task<List<PersonEmployeeInfo>> GetPersonSupervisorsAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSupervisor", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSupervisorResponse")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSupervisorPersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        PersonEmployeeInfo GetPersonSupervisor(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSupervisor", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSupervisorResponse")]
        Task<PersonEmployeeInfo> GetPersonSupervisorAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSupervisees", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSuperviseesResponse")]
        List<PersonEmployeeInfo> GetPersonSupervisees(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSupervisees", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonSuperviseesResponse")]
        Task<List<PersonEmployeeInfo>> GetPersonSuperviseesAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonUnusedLeave", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonUnusedLeaveResponse")]
        List<Leave> GetPersonUnusedLeave(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonUnusedLeave", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonUnusedLeaveResponse")]
        Task<List<Leave>> GetPersonUnusedLeaveAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonAcademicSummary", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonAcademicSummaryResponse")]
        AcademicSummary GetPersonAcademicSummary(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonAcademicSummary", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonAcademicSummaryResponse")]
        Task<AcademicSummary> GetPersonAcademicSummaryAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonAcademicStanding", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonAcademicStandingResponse")]
        AcademicStanding GetPersonAcademicStanding(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonAcademicStanding", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonAcademicStandingResponse")]
        Task<AcademicStanding> GetPersonAcademicStandingAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonTrackAssignment", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonTrackAssignmentResponse")]
        Track? GetPersonTrackAssignment(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonTrackAssignment", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonTrackAssignmentResponse")]
        Task<Track?> GetPersonTrackAssignmentAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonOnCampusClassesForTerm", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonOnCampusClassesForTermResponse")]
        List<PersonClass> GetPersonOnCampusClassesForTerm(int personID, AcademicSession academicSession);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonOnCampusClassesForTerm", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonOnCampusClassesForTermResponse")]
        Task<List<PersonClass>> GetPersonOnCampusClassesForTermAsync(int personID, AcademicSession academicSession);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonCurrentOnCampusClasses", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonCurrentOnCampusClassesResponse")]
        List<PersonClass> GetPersonCurrentOnCampusClasses(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonCurrentOnCampusClasses", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonCurrentOnCampusClassesResponse")]
        Task<List<PersonClass>> GetPersonCurrentOnCampusClassesAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonClassesForTerm", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonClassesForTermResponse")]
        List<PersonClass> GetPersonClassesForTerm(int personID, AcademicSession academicSession);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonClassesForTerm", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonClassesForTermResponse")]
        Task<List<PersonClass>> GetPersonClassesForTermAsync(int personID, AcademicSession academicSession);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonCurrentClasses", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonCurrentClassesResponse")]
        List<PersonClass> GetPersonCurrentClasses(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonCurrentClasses", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonCurrentClassesResponse")]
        Task<List<PersonClass>> GetPersonCurrentClassesAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEnrolledClasses", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEnrolledClassesResponse")]
        List<PersonClass> GetPersonEnrolledClasses(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEnrolledClasses", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEnrolledClassesResponse")]
        Task<List<PersonClass>> GetPersonEnrolledClassesAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsEnrolledInSection", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsEnrolledInSectionResponse")]
        List<Person> GetPersonsEnrolledInSection(Section section);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsEnrolledInSection", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsEnrolledInSectionResponse")]
        Task<List<Person>> GetPersonsEnrolledInSectionAsync(Section section);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetEnrolledPersons", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetEnrolledPersonsResponse")]
        List<Person> GetEnrolledPersons(AcademicSession academicSession);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetEnrolledPersons", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetEnrolledPersonsResponse")]
        Task<List<Person>> GetEnrolledPersonsAsync(AcademicSession academicSession);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetEnrolledPersonsWithRoles", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetEnrolledPersonsWithRolesResponse")]
        List<Person> GetEnrolledPersonsWithRoles(AcademicSession academicSession);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetEnrolledPersonsWithRoles", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetEnrolledPersonsWithRolesResponse")]
        Task<List<Person>> GetEnrolledPersonsWithRolesAsync(AcademicSession academicSession);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetEnrolledPersonsInfoWithRoles", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetEnrolledPersonsInfoWithRolesResponse")]
        List<PersonInfo> GetEnrolledPersonsInfoWithRoles(AcademicSession academicSession);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetEnrolledPersonsInfoWithRoles", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetEnrolledPersonsInfoWithRolesResponse")]
        Task<List<PersonInfo>> GetEnrolledPersonsInfoWithRolesAsync(AcademicSession academicSession);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonHolds", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonHoldsResponse")]
        List<PersonHold> GetPersonHolds(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonHolds", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonHoldsResponse")]
        Task<List<PersonHold>> GetPersonHoldsAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonCurrentAndFutureHolds", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonCurrentAndFutureHoldsResponse")]
        List<PersonHold> GetPersonCurrentAndFutureHolds(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonCurrentAndFutureHolds", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonCurrentAndFutureHoldsResponse")]
        Task<List<PersonHold>> GetPersonCurrentAndFutureHoldsAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonAcademicSessionsAttended", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonAcademicSessionsAttendedResponse")]
        List<AcademicSession> GetPersonAcademicSessionsAttended(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonAcademicSessionsAttended", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonAcademicSessionsAttendedResponse")]
        Task<List<AcademicSession>> GetPersonAcademicSessionsAttendedAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudents", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudentsResponse")]
        List<Student> GetStudents(StudentInfoFilter studentInfoFilter);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudents", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudentsResponse")]
        Task<List<Student>> GetStudentsAsync(StudentInfoFilter studentInfoFilter);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetFilteredStudents", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetFilteredStudentsResponse")]
        List<Student> GetFilteredStudents(PersonFilter personFilter, StudentInfoFilter studentInfoFilter);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetFilteredStudents", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetFilteredStudentsResponse")]
        Task<List<Student>> GetFilteredStudentsAsync(PersonFilter personFilter, StudentInfoFilter studentInfoFilter);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudent", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudentResponse")]
        [FaultContract(typeof(PersonNotFoundFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudentPersonNotFoundFaultFault", Name = "PersonNotFoundFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudentPersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        Student GetStudent(PersonIdentifier personIdentifier);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudent", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudentResponse")]
        Task<Student> GetStudentAsync(PersonIdentifier personIdentifier);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudentForAcademicSession", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudentForAcademicSessionResponse")]
        [FaultContract(typeof(PersonNotFoundFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudentForAcademicSessionPersonNotFoundFaultFault", Name = "PersonNotFoundFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudentForAcademicSessionPersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        Student GetStudentForAcademicSession(PersonIdentifier personIdentifier, AcademicSession academicSession);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudentForAcademicSession", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudentForAcademicSessionResponse")]
        Task<Student> GetStudentForAcademicSessionAsync(PersonIdentifier personIdentifier, AcademicSession academicSession);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudentsForAcademicSession", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudentsForAcademicSessionResponse")]
        List<Student> GetStudentsForAcademicSession(PersonFilter personFilter, StudentInfoFilter studentInfoFilter, AcademicSession academicSession);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudentsForAcademicSession", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudentsForAcademicSessionResponse")]
        Task<List<Student>> GetStudentsForAcademicSessionAsync(PersonFilter personFilter, StudentInfoFilter studentInfoFilter, AcademicSession academicSession);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEcclesiasticalInformation", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEcclesiasticalInformationResponse")]
        EcclesiasticalInformation GetPersonEcclesiasticalInformation(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEcclesiasticalInformation", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonEcclesiasticalInformationResponse")]
        Task<EcclesiasticalInformation> GetPersonEcclesiasticalInformationAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonCurrentWardOptions", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonCurrentWardOptionsResponse")]
        [FaultContract(typeof(PersonNotFoundFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonCurrentWardOptionsPersonNotFoundFaultFault", Name = "PersonNotFoundFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonCurrentWardOptionsPersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        CurrentWardOptions GetPersonCurrentWardOptions(int personID);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonCurrentWardOptions", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonCurrentWardOptionsResponse")]
        Task<CurrentWardOptions> GetPersonCurrentWardOptionsAsync(int personID);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsInChurchUnit", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsInChurchUnitResponse")]
        List<Person> GetPersonsInChurchUnit(string churchUnitNumber);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsInChurchUnit", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsInChurchUnitResponse")]
        Task<List<Person>> GetPersonsInChurchUnitAsync(string churchUnitNumber);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsInCampusWard", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsInCampusWardResponse")]
        List<Person> GetPersonsInCampusWard(string campusWardUnitNumber);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsInCampusWard", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPersonsInCampusWardResponse")]
        Task<List<Person>> GetPersonsInCampusWardAsync(string campusWardUnitNumber);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPotentialRelativesByName", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPotentialRelativesByNameResponse")]
        List<PotentialRelative> GetPotentialRelativesByName(string surname, string restOfName);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPotentialRelativesByName", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetPotentialRelativesByNameResponse")]
        Task<List<PotentialRelative>> GetPotentialRelativesByNameAsync(string surname, string restOfName);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetChangedICardPhotos", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetChangedICardPhotosResponse")]
        List<string> GetChangedICardPhotos(int days);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetChangedICardPhotos", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetChangedICardPhotosResponse")]
        Task<List<string>> GetChangedICardPhotosAsync(int days);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudentsINumbersByDateAdded", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudentsINumbersByDateAddedResponse")]
        List<string> GetStudentsINumbersByDateAdded(System.DateTime fromDate, System.DateTime toDate);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudentsINumbersByDateAdded", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetStudentsINumbersByDateAddedResponse")]
        Task<List<string>> GetStudentsINumbersByDateAddedAsync(System.DateTime fromDate, System.DateTime toDate);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetIcardPhoto", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetIcardPhotoResponse")]
        byte[] GetIcardPhoto(string inumber, int? size);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/GetIcardPhoto", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/GetIcardPhotoResponse")]
        Task<byte[]> GetIcardPhotoAsync(string inumber, int? size);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonCampusEmailName", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonCampusEmailNameResponse")]
        [FaultContract(typeof(PersonNotFoundFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonCampusEmailNamePersonNotFoundFaultFault", Name = "PersonNotFoundFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonCampusEmailNamePersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        void UpdatePersonCampusEmailName(int personID, string campusEmailName);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonCampusEmailName", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonCampusEmailNameResponse")]
        Task UpdatePersonCampusEmailNameAsync(int personID, string campusEmailName);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonPhoto", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonPhotoResponse")]
        void UpdatePersonPhoto(int personID, byte[] photo);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonPhoto", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonPhotoResponse")]
        Task UpdatePersonPhotoAsync(int personID, byte[] photo);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonUsername", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonUsernameResponse")]
        [FaultContract(typeof(PersonNotFoundFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonUsernamePersonNotFoundFaultFault", Name = "PersonNotFoundFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonUsernamePersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        void UpdatePersonUsername(int personID, string userName);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonUsername", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonUsernameResponse")]
        Task UpdatePersonUsernameAsync(int personID, string userName);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonalEmailAddress", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonalEmailAddressResponse")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonalEmailAddressPersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        void UpdatePersonalEmailAddress(int personID, string emailAddress, string modifiedBy);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonalEmailAddress", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonalEmailAddressResponse")]
        Task UpdatePersonalEmailAddressAsync(int personID, string emailAddress, string modifiedBy);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonPreferredName", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonPreferredNameResponse")]
        [FaultContract(typeof(PersonNotFoundFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonPreferredNamePersonNotFoundFaultFault", Name = "PersonNotFoundFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonPreferredNamePersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        void UpdatePersonPreferredName(int personID, string name);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonPreferredName", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonPreferredNameResponse")]
        Task UpdatePersonPreferredNameAsync(int personID, string name);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/InsertPersonPreviousName", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/InsertPersonPreviousNameResponse")]
        [FaultContract(typeof(PersonNotFoundFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/InsertPersonPreviousNamePersonNotFoundFaultFault", Name = "PersonNotFoundFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/InsertPersonPreviousNamePersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        void InsertPersonPreviousName(int personID, string name, string insertedBy);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/InsertPersonPreviousName", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/InsertPersonPreviousNameResponse")]
        Task InsertPersonPreviousNameAsync(int personID, string name, string insertedBy);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonAddress", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonAddressResponse")]
        [FaultContract(typeof(PersonNotFoundFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonAddressPersonNotFoundFaultFault", Name = "PersonNotFoundFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonAddressPersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(AddressFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonAddressAddressFaultFault", Name = "AddressFault", Namespace = "http://schemas.pelvenor.edu/Utilities/v1")]
        void UpdatePersonAddress(Address address, string modifiedBy);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonAddress", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonAddressResponse")]
        Task UpdatePersonAddressAsync(Address address, string modifiedBy);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonAddressWithoutValidation", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonAddressWithoutValidationResponse")]
        [FaultContract(typeof(PersonNotFoundFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonAddressWithoutValidationPersonNotFoundFaultFault", Name = "PersonNotFoundFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonAddressWithoutValidationPersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        void UpdatePersonAddressWithoutValidation(Address address, string modifiedBy);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonAddressWithoutValidation", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonAddressWithoutValidationResponse")]
        Task UpdatePersonAddressWithoutValidationAsync(Address address, string modifiedBy);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePhone", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePhoneResponse")]
        [FaultContract(typeof(PersonNotFoundFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePhonePersonNotFoundFaultFault", Name = "PersonNotFoundFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePhonePersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        void UpdatePhone(Phone phone, string modifiedBy);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePhone", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePhoneResponse")]
        Task UpdatePhoneAsync(Phone phone, string modifiedBy);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/InsertPersonHold", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/InsertPersonHoldResponse")]
        void InsertPersonHold(PersonHold personHold);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/InsertPersonHold", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/InsertPersonHoldResponse")]
        Task InsertPersonHoldAsync(PersonHold personHold);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/DeletePersonHold", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/DeletePersonHoldResponse")]
        void DeletePersonHold(PersonHold personHold);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/DeletePersonHold", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/DeletePersonHoldResponse")]
        Task DeletePersonHoldAsync(PersonHold personHold);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdateStudentCampusWard", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdateStudentCampusWardResponse")]
        [FaultContract(typeof(PersonNotFoundFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdateStudentCampusWardPersonNotFoundFaultFault", Name = "PersonNotFoundFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdateStudentCampusWardPersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        void UpdateStudentCampusWard(int personID, int campusWardUnitNumber);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdateStudentCampusWard", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdateStudentCampusWardResponse")]
        Task UpdateStudentCampusWardAsync(int personID, int campusWardUnitNumber);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonHomeChurchUnit", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonHomeChurchUnitResponse")]
        [FaultContract(typeof(PersonNotFoundFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonHomeChurchUnitPersonNotFoundFaultFault", Name = "PersonNotFoundFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonHomeChurchUnitPersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        void UpdatePersonHomeChurchUnit(int personID, int oldUnitNumber, int newUnitNumber, string modifiedBy);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonHomeChurchUnit", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonHomeChurchUnitResponse")]
        Task UpdatePersonHomeChurchUnitAsync(int personID, int oldUnitNumber, int newUnitNumber, string modifiedBy);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePerson", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonResponse")]
        [FaultContract(typeof(PersonAlreadyExistsFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonPersonAlreadyExistsFaultFault", Name = "PersonAlreadyExistsFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonNotFoundFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonPersonNotFoundFaultFault", Name = "PersonNotFoundFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonPersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(InvalidCountryFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonInvalidCountryFaultFault", Name = "InvalidCountryFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(InvalidVisaFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonInvalidVisaFaultFault", Name = "InvalidVisaFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(InvalidEthnicityFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonInvalidEthnicityFaultFault", Name = "InvalidEthnicityFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        [FaultContract(typeof(InvalidLanguageFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonInvalidLanguageFaultFault", Name = "InvalidLanguageFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        int UpdatePerson(Person person, PersonExtension personExtension, string modifiedBy);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePerson", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonResponse")]
        Task<int> UpdatePersonAsync(Person person, PersonExtension personExtension, string modifiedBy);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonRelatives", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonRelativesResponse")]
        [FaultContract(typeof(PersonFault), Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonRelativesPersonFaultFault", Name = "PersonFault", Namespace = "http://schemas.pelvenor.edu/Person/v6")]
        UpdateRelativesResponse UpdatePersonRelatives(int personId, List<Relative> relatives, string modifiedBy);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonRelatives", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonRelativesResponse")]
        Task<UpdateRelativesResponse> UpdatePersonRelativesAsync(int personId, List<Relative> relatives, string modifiedBy);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/AddRelationship", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/AddRelationshipResponse")]
        void AddRelationship(int primaryId, int secondaryId, string relationshipCode);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/AddRelationship", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/AddRelationshipResponse")]
        Task AddRelationshipAsync(int primaryId, int secondaryId, string relationshipCode);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/RemoveRelationship", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/RemoveRelationshipResponse")]
        void RemoveRelationship(int primaryId, int secondaryId, string relationshipCode);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/RemoveRelationship", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/RemoveRelationshipResponse")]
        Task RemoveRelationshipAsync(int primaryId, int secondaryId, string relationshipCode);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/RemoveRelationshipByType", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/RemoveRelationshipByTypeResponse")]
        void RemoveRelationshipByType(int primaryId, int secondaryId, RelativeType type);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/RemoveRelationshipByType", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/RemoveRelationshipByTypeResponse")]
        Task RemoveRelationshipByTypeAsync(int primaryId, int secondaryId, RelativeType type);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonPrivacyStatus", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonPrivacyStatusResponse")]
        void UpdatePersonPrivacyStatus(int personID, PersonStatus personStatus);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonPrivacyStatus", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePersonPrivacyStatusResponse")]
        Task UpdatePersonPrivacyStatusAsync(int personID, PersonStatus personStatus);

        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePelvenorEmployeeType", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePelvenorEmployeeTypeResponse")]
        void UpdatePelvenorEmployeeType(int personId, string employeeStatusCode);
        [OperationContract(Action = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePelvenorEmployeeType", ReplyAction = "http://www.pelvenor.edu/Person/v6/IPersonService/UpdatePelvenorEmployeeTypeResponse")]
        Task UpdatePelvenorEmployeeTypeAsync(int personId, string employeeStatusCode);
    }
}
