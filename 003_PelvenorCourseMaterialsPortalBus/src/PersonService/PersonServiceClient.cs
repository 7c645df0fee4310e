namespace Pelvenor.CourseMaterialsPortal.Business.PersonService
{
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public class PersonServiceClient : System.ServiceModel.ClientBase<IPersonService>, IPersonService
    {
        public PersonServiceClient()
        {
        }

        public PersonServiceClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) :
                base(binding, remoteAddress)
        {
        }

        public bool Ping()
        {
            return base.Channel.Ping();
        }

        public System.Threading.Tasks.Task<bool> PingAsync()
        {
            return base.Channel.PingAsync();
        }

        public System.Collections.Generic.List<Person> GetInternationalStudents()
        {
            return base.Channel.GetInternationalStudents();
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Person>> GetInternationalStudentsAsync()
        {
            return base.Channel.GetInternationalStudentsAsync();
        }

        public System.Collections.Generic.List<Person> GetPersonsWithSurnameLike(string surname)
        {
            return base.Channel.GetPersonsWithSurnameLike(surname);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Person>> GetPersonsWithSurnameLikeAsync(string surname)
        {
            return base.Channel.GetPersonsWithSurnameLikeAsync(surname);
        }

        public System.Collections.Generic.List<Person> GetPersonsWithNameLikeAndIncludeRestricted(string surname, string restOfName)
        {
            return base.Channel.GetPersonsWithNameLikeAndIncludeRestricted(surname, restOfName);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Person>> GetPersonsWithNameLikeAndIncludeRestrictedAsync(string surname, string restOfName)
        {
            return base.Channel.GetPersonsWithNameLikeAndIncludeRestrictedAsync(surname, restOfName);
        }

        public System.Collections.Generic.List<Person> GetPersonsWithNameLike(string surname, string restOfName)
        {
            return base.Channel.GetPersonsWithNameLike(surname, restOfName);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Person>> GetPersonsWithNameLikeAsync(string surname, string restOfName)
        {
            return base.Channel.GetPersonsWithNameLikeAsync(surname, restOfName);
        }

        public System.Collections.Generic.List<Person> GetPersonsWithNameLikeWithLimit(string surname, string restOfName, int limit)
        {
            return base.Channel.GetPersonsWithNameLikeWithLimit(surname, restOfName, limit);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Person>> GetPersonsWithNameLikeWithLimitAsync(string surname, string restOfName, int limit)
        {
            return base.Channel.GetPersonsWithNameLikeWithLimitAsync(surname, restOfName, limit);
        }

        public System.Collections.Generic.List<Person> GetPersonsAtLocalAddress(string address)
        {
            return base.Channel.GetPersonsAtLocalAddress(address);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Person>> GetPersonsAtLocalAddressAsync(string address)
        {
            return base.Channel.GetPersonsAtLocalAddressAsync(address);
        }

        public System.Collections.Generic.List<int> GetCurrentHousingEligibleStudentIDs()
        {
            return base.Channel.GetCurrentHousingEligibleStudentIDs();
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<int>> GetCurrentHousingEligibleStudentIDsAsync()
        {
            return base.Channel.GetCurrentHousingEligibleStudentIDsAsync();
        }

        public string GetPersonName(PersonIdentifier personIdentifier, NameFormat nameFormat)
        {
            return base.Channel.GetPersonName(personIdentifier, nameFormat);
        }

        public System.Threading.Tasks.Task<string> GetPersonNameAsync(PersonIdentifier personIdentifier, NameFormat nameFormat)
        {
            return base.Channel.GetPersonNameAsync(personIdentifier, nameFormat);
        }

        public string GetPersonPreviousName(int personID)
        {
            return base.Channel.GetPersonPreviousName(personID);
        }

        public System.Threading.Tasks.Task<string> GetPersonPreviousNameAsync(int personID)
        {
            return base.Channel.GetPersonPreviousNameAsync(personID);
        }

        public Person GetPersonNoDB()
        {
            return base.Channel.GetPersonNoDB();
        }

        public System.Threading.Tasks.Task<Person> GetPersonNoDBAsync()
        {
            return base.Channel.GetPersonNoDBAsync();
        }

        public Person GetPerson(PersonIdentifier personIdentifier)
        {
            return base.Channel.GetPerson(personIdentifier);
        }

        public System.Threading.Tasks.Task<Person> GetPersonAsync(PersonIdentifier personIdentifier)
        {
            return base.Channel.GetPersonAsync(personIdentifier);
        }

        public PersonExtension GetPersonExtension(int personID)
        {
            return base.Channel.GetPersonExtension(personID);
        }

        public System.Threading.Tasks.Task<PersonExtension> GetPersonExtensionAsync(int personID)
        {
            return base.Channel.GetPersonExtensionAsync(personID);
        }

        public int GetPersonId(PersonIdentifier personIdentifier)
        {
            return base.Channel.GetPersonId(personIdentifier);
        }

        public System.Threading.Tasks.Task<int> GetPersonIdAsync(PersonIdentifier personIdentifier)
        {
            return base.Channel.GetPersonIdAsync(personIdentifier);
        }

        public PersonIdentifier GetPersonIdentifiers(int personID)
        {
            return base.Channel.GetPersonIdentifiers(personID);
        }

        public System.Threading.Tasks.Task<PersonIdentifier> GetPersonIdentifiersAsync(int personID)
        {
            return base.Channel.GetPersonIdentifiersAsync(personID);
        }

        public System.Collections.Generic.List<string> GetPersonsWithLocalAddress()
        {
            return base.Channel.GetPersonsWithLocalAddress();
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<string>> GetPersonsWithLocalAddressAsync()
        {
            return base.Channel.GetPersonsWithLocalAddressAsync();
        }

        public System.Collections.Generic.List<PersonInfo> GetFilteredPersonsInfo(PersonFilter personFilter, StudentFilter studentFilter)
        {
            return base.Channel.GetFilteredPersonsInfo(personFilter, studentFilter);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonInfo>> GetFilteredPersonsInfoAsync(PersonFilter personFilter, StudentFilter studentFilter)
        {
            return base.Channel.GetFilteredPersonsInfoAsync(personFilter, studentFilter);
        }

        public System.Collections.Generic.List<Person> GetFilteredPersons(PersonFilter personFilter, StudentFilter studentFilter)
        {
            return base.Channel.GetFilteredPersons(personFilter, studentFilter);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Person>> GetFilteredPersonsAsync(PersonFilter personFilter, StudentFilter studentFilter)
        {
            return base.Channel.GetFilteredPersonsAsync(personFilter, studentFilter);
        }

        public Person GetPersonSpouse(int personID)
        {
            return base.Channel.GetPersonSpouse(personID);
        }

        public System.Threading.Tasks.Task<Person> GetPersonSpouseAsync(int personID)
        {
            return base.Channel.GetPersonSpouseAsync(personID);
        }

        public System.Collections.Generic.List<Relative> GetPersonRelatives(int personID)
        {
            return base.Channel.GetPersonRelatives(personID);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Relative>> GetPersonRelativesAsync(int personID)
        {
            return base.Channel.GetPersonRelativesAsync(personID);
        }

        public Person GetPersonWithRoles(PersonIdentifier personIdentifier)
        {
            return base.Channel.GetPersonWithRoles(personIdentifier);
        }

        public System.Threading.Tasks.Task<Person> GetPersonWithRolesAsync(PersonIdentifier personIdentifier)
        {
            return base.Channel.GetPersonWithRolesAsync(personIdentifier);
        }

        public System.Collections.Generic.List<Person> GetPersonsWithRoles(System.Collections.Generic.List<PersonIdentifier> personIdentifiers)
        {
            return base.Channel.GetPersonsWithRoles(personIdentifiers);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Person>> GetPersonsWithRolesAsync(System.Collections.Generic.List<PersonIdentifier> personIdentifiers)
        {
            return base.Channel.GetPersonsWithRolesAsync(personIdentifiers);
        }

        public System.Collections.Generic.List<Person> GetPersons(System.Collections.Generic.List<PersonIdentifier> personIdentifiers)
        {
            return base.Channel.GetPersons(personIdentifiers);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Person>> GetPersonsAsync(System.Collections.Generic.List<PersonIdentifier> personIdentifiers)
        {
            return base.Channel.GetPersonsAsync(personIdentifiers);
        }

        public System.Collections.Generic.List<PersonInfo> GetPersonsInfo(System.Collections.Generic.List<PersonIdentifier> personIdentifiers)
        {
            return base.Channel.GetPersonsInfo(personIdentifiers);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonInfo>> GetPersonsInfoAsync(System.Collections.Generic.List<PersonIdentifier> personIdentifiers)
        {
            return base.Channel.GetPersonsInfoAsync(personIdentifiers);
        }

        public System.Collections.Generic.List<PersonInfo> GetPersonsInfoWithRoles(System.Collections.Generic.List<PersonIdentifier> personIdentifiers)
        {
            return base.Channel.GetPersonsInfoWithRoles(personIdentifiers);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonInfo>> GetPersonsInfoWithRolesAsync(System.Collections.Generic.List<PersonIdentifier> personIdentifiers)
        {
            return base.Channel.GetPersonsInfoWithRolesAsync(personIdentifiers);
        }

        public System.Collections.Generic.List<Role> GetPersonEnterpriseRoles(int personID)
        {
            return base.Channel.GetPersonEnterpriseRoles(personID);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Role>> GetPersonEnterpriseRolesAsync(int personID)
        {
            return base.Channel.GetPersonEnterpriseRolesAsync(personID);
        }

        public System.Collections.Generic.List<string> GetCampusEmailAddressesStartingWith(string campusEmail)
        {
            return base.Channel.GetCampusEmailAddressesStartingWith(campusEmail);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<string>> GetCampusEmailAddressesStartingWithAsync(string campusEmail)
        {
            return base.Channel.GetCampusEmailAddressesStartingWithAsync(campusEmail);
        }

        public System.Collections.Generic.List<Address> GetPersonAddresses(int personID)
        {
            return base.Channel.GetPersonAddresses(personID);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Address>> GetPersonAddressesAsync(int personID)
        {
            return base.Channel.GetPersonAddressesAsync(personID);
        }

        public Email GetPersonEmailAddress(int personID, EmailAddressType emailAddressType)
        {
            return base.Channel.GetPersonEmailAddress(personID, emailAddressType);
        }

        public System.Threading.Tasks.Task<Email> GetPersonEmailAddressAsync(int personID, EmailAddressType emailAddressType)
        {
            return base.Channel.GetPersonEmailAddressAsync(personID, emailAddressType);
        }

        public System.Collections.Generic.List<Email> GetPersonEmailAddresses(int personID)
        {
            return base.Channel.GetPersonEmailAddresses(personID);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Email>> GetPersonEmailAddressesAsync(int personID)
        {
            return base.Channel.GetPersonEmailAddressesAsync(personID);
        }

        public Phone GetPersonPhone(int personID, PhoneType phoneType)
        {
            return base.Channel.GetPersonPhone(personID, phoneType);
        }

        public System.Threading.Tasks.Task<Phone> GetPersonPhoneAsync(int personID, PhoneType phoneType)
        {
            return base.Channel.GetPersonPhoneAsync(personID, phoneType);
        }

        public System.Collections.Generic.List<Phone> GetPersonPhones(int personID)
        {
            return base.Channel.GetPersonPhones(personID);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Phone>> GetPersonPhonesAsync(int personID)
        {
            return base.Channel.GetPersonPhonesAsync(personID);
        }

        public Address GetPersonAddress(int personID, AddressType addressType)
        {
            return base.Channel.GetPersonAddress(personID, addressType);
        }

        public System.Threading.Tasks.Task<Address> GetPersonAddressAsync(int personID, AddressType addressType)
        {
            return base.Channel.GetPersonAddressAsync(personID, addressType);
        }

        public byte[] GetPersonPhoto(int personID)
        {
            return base.Channel.GetPersonPhoto(personID);
        }

        public System.Threading.Tasks.Task<byte[]> GetPersonPhotoAsync(int personID)
        {
            return base.Channel.GetPersonPhotoAsync(personID);
        }

        public System.Collections.Generic.List<Address> GetAddresses(AddressType addressType)
        {
            return base.Channel.GetAddresses(addressType);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Address>> GetAddressesAsync(AddressType addressType)
        {
            return base.Channel.GetAddressesAsync(addressType);
        }

        public System.Collections.Generic.List<Country> GetCountries()
        {
            return base.Channel.GetCountries();
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Country>> GetCountriesAsync()
        {
            return base.Channel.GetCountriesAsync();
        }

        public System.Collections.Generic.List<State> GetStatesForCountry(string countryCode)
        {
            return base.Channel.GetStatesForCountry(countryCode);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<State>> GetStatesForCountryAsync(string countryCode)
        {
            return base.Channel.GetStatesForCountryAsync(countryCode);
        }

        public System.Collections.Generic.List<Language> GetValidLanguages()
        {
            return base.Channel.GetValidLanguages();
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Language>> GetValidLanguagesAsync()
        {
            return base.Channel.GetValidLanguagesAsync();
        }

        public System.Collections.Generic.List<Visa> GetValidVisas()
        {
            return base.Channel.GetValidVisas();
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Visa>> GetValidVisasAsync()
        {
            return base.Channel.GetValidVisasAsync();
        }

        public System.Collections.Generic.List<CitizenshipType> GetValidCitizenshipTypes()
        {
            return base.Channel.GetValidCitizenshipTypes();
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<CitizenshipType>> GetValidCitizenshipTypesAsync()
        {
            return base.Channel.GetValidCitizenshipTypesAsync();
        }

        public System.Collections.Generic.List<Ethnicity> GetValidEthnicities()
        {
            return base.Channel.GetValidEthnicities();
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Ethnicity>> GetValidEthnicitiesAsync()
        {
            return base.Channel.GetValidEthnicitiesAsync();
        }

        public System.Collections.Generic.List<PersonInfo> GetPotentialDuplicates(PotentialDuplicatesCriteria criteria)
        {
            return base.Channel.GetPotentialDuplicates(criteria);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonInfo>> GetPotentialDuplicatesAsync(PotentialDuplicatesCriteria criteria)
        {
            return base.Channel.GetPotentialDuplicatesAsync(criteria);
        }

        public System.Collections.Generic.List<Status> GetValidPersonStatuses()
        {
            return base.Channel.GetValidPersonStatuses();
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Status>> GetValidPersonStatusesAsync()
        {
            return base.Channel.GetValidPersonStatusesAsync();
        }

        public System.Collections.Generic.List<string> GetMergedINumbersInDateRange(System.DateTime fromDate, System.DateTime toDate)
        {
            return base.Channel.GetMergedINumbersInDateRange(fromDate, toDate);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<string>> GetMergedINumbersInDateRangeAsync(System.DateTime fromDate, System.DateTime toDate)
        {
            return base.Channel.GetMergedINumbersInDateRangeAsync(fromDate, toDate);
        }

        public string GetNextCampusAssignedSSN()
        {
            return base.Channel.GetNextCampusAssignedSSN();
        }

        public System.Threading.Tasks.Task<string> GetNextCampusAssignedSSNAsync()
        {
            return base.Channel.GetNextCampusAssignedSSNAsync();
        }

        public System.Collections.Generic.List<Account> GetPersonalAccountBalances(int personID)
        {
            return base.Channel.GetPersonalAccountBalances(personID);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Account>> GetPersonalAccountBalancesAsync(int personID)
        {
            return base.Channel.GetPersonalAccountBalancesAsync(personID);
        }

        public decimal GetBalanceSummary(int personID)
        {
            return base.Channel.GetBalanceSummary(personID);
        }

        public System.Threading.Tasks.Task<decimal> GetBalanceSummaryAsync(int personID)
        {
            return base.Channel.GetBalanceSummaryAsync(personID);
        }

        public System.Collections.Generic.List<Person> GetInvalidPersons(string username, string email)
        {
            return base.Channel.GetInvalidPersons(username, email);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Person>> GetInvalidPersonsAsync(string username, string email)
        {
            return base.Channel.GetInvalidPersonsAsync(username, email);
        }

        public EmployeeInfo GetPersonEmployeeInformation(int personID)
        {
            return base.Channel.GetPersonEmployeeInformation(personID);
        }

        public System.Threading.Tasks.Task<EmployeeInfo> GetPersonEmployeeInformationAsync(int personID)
        {
            return base.Channel.GetPersonEmployeeInformationAsync(personID);
        }

        public PersonEmployeeInfo GetPersonWithEmployeeInformation(int personID)
        {
            return base.Channel.GetPersonWithEmployeeInformation(personID);
        }

        public System.Threading.Tasks.Task<PersonEmployeeInfo> GetPersonWithEmployeeInformationAsync(int personID)
        {
            return base.Channel.GetPersonWithEmployeeInformationAsync(personID);
        }

        public System.Collections.Generic.List<PersonEmployeeInfo> GetPersonsWithEmployeeInformation(PersonFilter personFilter, EmployeeFilter employeeFilter)
        {
            return base.Channel.GetPersonsWithEmployeeInformation(personFilter, employeeFilter);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonEmployeeInfo>> GetPersonsWithEmployeeInformationAsync(PersonFilter personFilter, EmployeeFilter employeeFilter)
        {
            return base.Channel.GetPersonsWithEmployeeInformationAsync(personFilter, employeeFilter);
        }

        public System.Collections.Generic.List<PersonEmployeeInfo> GetPersonSupervisors(int personID)
        {
            return base.Channel.GetPersonSupervisors(personID);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonEmployeeInfo>> GetPersonSupervisorsAsync(int personID)
        {
            return base.Channel.GetPersonSupervisorsAsync(personID);
        }

        public PersonEmployeeInfo GetPersonSupervisor(int personID)
        {
            return base.Channel.GetPersonSupervisor(personID);
        }

        public System.Threading.Tasks.Task<PersonEmployeeInfo> GetPersonSupervisorAsync(int personID)
        {
            return base.Channel.GetPersonSupervisorAsync(personID);
        }

        public System.Collections.Generic.List<PersonEmployeeInfo> GetPersonSupervisees(int personID)
        {
            return base.Channel.GetPersonSupervisees(personID);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonEmployeeInfo>> GetPersonSuperviseesAsync(int personID)
        {
            return base.Channel.GetPersonSuperviseesAsync(personID);
        }

        public System.Collections.Generic.List<Leave> GetPersonUnusedLeave(int personID)
        {
            return base.Channel.GetPersonUnusedLeave(personID);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Leave>> GetPersonUnusedLeaveAsync(int personID)
        {
            return base.Channel.GetPersonUnusedLeaveAsync(personID);
        }

        public AcademicSummary GetPersonAcademicSummary(int personID)
        {
            return base.Channel.GetPersonAcademicSummary(personID);
        }

        public System.Threading.Tasks.Task<AcademicSummary> GetPersonAcademicSummaryAsync(int personID)
        {
            return base.Channel.GetPersonAcademicSummaryAsync(personID);
        }

        public AcademicStanding GetPersonAcademicStanding(int personID)
        {
            return base.Channel.GetPersonAcademicStanding(personID);
        }

        public System.Threading.Tasks.Task<AcademicStanding> GetPersonAcademicStandingAsync(int personID)
        {
            return base.Channel.GetPersonAcademicStandingAsync(personID);
        }

        public Track? GetPersonTrackAssignment(int personID)
        {
            return base.Channel.GetPersonTrackAssignment(personID);
        }

        public System.Threading.Tasks.Task<Track?> GetPersonTrackAssignmentAsync(int personID)
        {
            return base.Channel.GetPersonTrackAssignmentAsync(personID);
        }

        public System.Collections.Generic.List<PersonClass> GetPersonOnCampusClassesForTerm(int personID, AcademicSession academicSession)
        {
            return base.Channel.GetPersonOnCampusClassesForTerm(personID, academicSession);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetPersonOnCampusClassesForTermAsync(int personID, AcademicSession academicSession)
        {
            return base.Channel.GetPersonOnCampusClassesForTermAsync(personID, academicSession);
        }

        public System.Collections.Generic.List<PersonClass> GetPersonCurrentOnCampusClasses(int personID)
        {
            return base.Channel.GetPersonCurrentOnCampusClasses(personID);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetPersonCurrentOnCampusClassesAsync(int personID)
        {
            return base.Channel.GetPersonCurrentOnCampusClassesAsync(personID);
        }

        public System.Collections.Generic.List<PersonClass> GetPersonClassesForTerm(int personID, AcademicSession academicSession)
        {
            return base.Channel.GetPersonClassesForTerm(personID, academicSession);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetPersonClassesForTermAsync(int personID, AcademicSession academicSession)
        {
            return base.Channel.GetPersonClassesForTermAsync(personID, academicSession);
        }

        public System.Collections.Generic.List<PersonClass> GetPersonCurrentClasses(int personID)
        {
            return base.Channel.GetPersonCurrentClasses(personID);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetPersonCurrentClassesAsync(int personID)
        {
            return base.Channel.GetPersonCurrentClassesAsync(personID);
        }

        public System.Collections.Generic.List<PersonClass> GetPersonEnrolledClasses(int personID)
        {
            return base.Channel.GetPersonEnrolledClasses(personID);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetPersonEnrolledClassesAsync(int personID)
        {
            return base.Channel.GetPersonEnrolledClassesAsync(personID);
        }

        public System.Collections.Generic.List<Person> GetPersonsEnrolledInSection(Section section)
        {
            return base.Channel.GetPersonsEnrolledInSection(section);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Person>> GetPersonsEnrolledInSectionAsync(Section section)
        {
            return base.Channel.GetPersonsEnrolledInSectionAsync(section);
        }

        public System.Collections.Generic.List<Person> GetEnrolledPersons(AcademicSession academicSession)
        {
            return base.Channel.GetEnrolledPersons(academicSession);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Person>> GetEnrolledPersonsAsync(AcademicSession academicSession)
        {
            return base.Channel.GetEnrolledPersonsAsync(academicSession);
        }

        public System.Collections.Generic.List<Person> GetEnrolledPersonsWithRoles(AcademicSession academicSession)
        {
            return base.Channel.GetEnrolledPersonsWithRoles(academicSession);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Person>> GetEnrolledPersonsWithRolesAsync(AcademicSession academicSession)
        {
            return base.Channel.GetEnrolledPersonsWithRolesAsync(academicSession);
        }

        public System.Collections.Generic.List<PersonInfo> GetEnrolledPersonsInfoWithRoles(AcademicSession academicSession)
        {
            return base.Channel.GetEnrolledPersonsInfoWithRoles(academicSession);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonInfo>> GetEnrolledPersonsInfoWithRolesAsync(AcademicSession academicSession)
        {
            return base.Channel.GetEnrolledPersonsInfoWithRolesAsync(academicSession);
        }

        public System.Collections.Generic.List<PersonHold> GetPersonHolds(int personID)
        {
            return base.Channel.GetPersonHolds(personID);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonHold>> GetPersonHoldsAsync(int personID)
        {
            return base.Channel.GetPersonHoldsAsync(personID);
        }

        public System.Collections.Generic.List<PersonHold> GetPersonCurrentAndFutureHolds(int personID)
        {
            return base.Channel.GetPersonCurrentAndFutureHolds(personID);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonHold>> GetPersonCurrentAndFutureHoldsAsync(int personID)
        {
            return base.Channel.GetPersonCurrentAndFutureHoldsAsync(personID);
        }

        public System.Collections.Generic.List<AcademicSession> GetPersonAcademicSessionsAttended(int personID)
        {
            return base.Channel.GetPersonAcademicSessionsAttended(personID);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<AcademicSession>> GetPersonAcademicSessionsAttendedAsync(int personID)
        {
            return base.Channel.GetPersonAcademicSessionsAttendedAsync(personID);
        }

        public System.Collections.Generic.List<Student> GetStudents(StudentInfoFilter studentInfoFilter)
        {
            return base.Channel.GetStudents(studentInfoFilter);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Student>> GetStudentsAsync(StudentInfoFilter studentInfoFilter)
        {
            return base.Channel.GetStudentsAsync(studentInfoFilter);
        }

        public System.Collections.Generic.List<Student> GetFilteredStudents(PersonFilter personFilter, StudentInfoFilter studentInfoFilter)
        {
            return base.Channel.GetFilteredStudents(personFilter, studentInfoFilter);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Student>> GetFilteredStudentsAsync(PersonFilter personFilter, StudentInfoFilter studentInfoFilter)
        {
            return base.Channel.GetFilteredStudentsAsync(personFilter, studentInfoFilter);
        }

        public Student GetStudent(PersonIdentifier personIdentifier)
        {
            return base.Channel.GetStudent(personIdentifier);
        }

        public System.Threading.Tasks.Task<Student> GetStudentAsync(PersonIdentifier personIdentifier)
        {
            return base.Channel.GetStudentAsync(personIdentifier);
        }

        public Student GetStudentForAcademicSession(PersonIdentifier personIdentifier, AcademicSession academicSession)
        {
            return base.Channel.GetStudentForAcademicSession(personIdentifier, academicSession);
        }

        public System.Threading.Tasks.Task<Student> GetStudentForAcademicSessionAsync(PersonIdentifier personIdentifier, AcademicSession academicSession)
        {
            return base.Channel.GetStudentForAcademicSessionAsync(personIdentifier, academicSession);
        }

        public System.Collections.Generic.List<Student> GetStudentsForAcademicSession(PersonFilter personFilter, StudentInfoFilter studentInfoFilter, AcademicSession academicSession)
        {
            return base.Channel.GetStudentsForAcademicSession(personFilter, studentInfoFilter, academicSession);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Student>> GetStudentsForAcademicSessionAsync(PersonFilter personFilter, StudentInfoFilter studentInfoFilter, AcademicSession academicSession)
        {
            return base.Channel.GetStudentsForAcademicSessionAsync(personFilter, studentInfoFilter, academicSession);
        }

        public EcclesiasticalInformation GetPersonEcclesiasticalInformation(int personID)
        {
            return base.Channel.GetPersonEcclesiasticalInformation(personID);
        }

        public System.Threading.Tasks.Task<EcclesiasticalInformation> GetPersonEcclesiasticalInformationAsync(int personID)
        {
            return base.Channel.GetPersonEcclesiasticalInformationAsync(personID);
        }

        public CurrentWardOptions GetPersonCurrentWardOptions(int personID)
        {
            return base.Channel.GetPersonCurrentWardOptions(personID);
        }

        public System.Threading.Tasks.Task<CurrentWardOptions> GetPersonCurrentWardOptionsAsync(int personID)
        {
            return base.Channel.GetPersonCurrentWardOptionsAsync(personID);
        }

        public System.Collections.Generic.List<Person> GetPersonsInChurchUnit(string churchUnitNumber)
        {
            return base.Channel.GetPersonsInChurchUnit(churchUnitNumber);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Person>> GetPersonsInChurchUnitAsync(string churchUnitNumber)
        {
            return base.Channel.GetPersonsInChurchUnitAsync(churchUnitNumber);
        }

        public System.Collections.Generic.List<Person> GetPersonsInCampusWard(string campusWardUnitNumber)
        {
            return base.Channel.GetPersonsInCampusWard(campusWardUnitNumber);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<Person>> GetPersonsInCampusWardAsync(string campusWardUnitNumber)
        {
            return base.Channel.GetPersonsInCampusWardAsync(campusWardUnitNumber);
        }

        public System.Collections.Generic.List<PotentialRelative> GetPotentialRelativesByName(string surname, string restOfName)
        {
            return base.Channel.GetPotentialRelativesByName(surname, restOfName);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<PotentialRelative>> GetPotentialRelativesByNameAsync(string surname, string restOfName)
        {
            return base.Channel.GetPotentialRelativesByNameAsync(surname, restOfName);
        }

        public System.Collections.Generic.List<string> GetChangedICardPhotos(int days)
        {
            return base.Channel.GetChangedICardPhotos(days);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<string>> GetChangedICardPhotosAsync(int days)
        {
            return base.Channel.GetChangedICardPhotosAsync(days);
        }

        public System.Collections.Generic.List<string> GetStudentsINumbersByDateAdded(System.DateTime fromDate, System.DateTime toDate)
        {
            return base.Channel.GetStudentsINumbersByDateAdded(fromDate, toDate);
        }

        public System.Threading.Tasks.Task<System.Collections.Generic.List<string>> GetStudentsINumbersByDateAddedAsync(System.DateTime fromDate, System.DateTime toDate)
        {
            return base.Channel.GetStudentsINumbersByDateAddedAsync(fromDate, toDate);
        }

        public byte[] GetIcardPhoto(string inumber, int? size)
        {
            return base.Channel.GetIcardPhoto(inumber, size);
        }

        public System.Threading.Tasks.Task<byte[]> GetIcardPhotoAsync(string inumber, int? size)
        {
            return base.Channel.GetIcardPhotoAsync(inumber, size);
        }

        public void UpdatePersonCampusEmailName(int personID, string campusEmailName)
        {
            base.Channel.UpdatePersonCampusEmailName(personID, campusEmailName);
        }

        public System.Threading.Tasks.Task UpdatePersonCampusEmailNameAsync(int personID, string campusEmailName)
        {
            return base.Channel.UpdatePersonCampusEmailNameAsync(personID, campusEmailName);
        }

        public void UpdatePersonPhoto(int personID, byte[] photo)
        {
            base.Channel.UpdatePersonPhoto(personID, photo);
        }

        public System.Threading.Tasks.Task UpdatePersonPhotoAsync(int personID, byte[] photo)
        {
            return base.Channel.UpdatePersonPhotoAsync(personID, photo);
        }

        public void UpdatePersonUsername(int personID, string userName)
        {
            base.Channel.UpdatePersonUsername(personID, userName);
        }

        public System.Threading.Tasks.Task UpdatePersonUsernameAsync(int personID, string userName)
        {
            return base.Channel.UpdatePersonUsernameAsync(personID, userName);
        }

        public void UpdatePersonalEmailAddress(int personID, string emailAddress, string modifiedBy)
        {
            base.Channel.UpdatePersonalEmailAddress(personID, emailAddress, modifiedBy);
        }

        public System.Threading.Tasks.Task UpdatePersonalEmailAddressAsync(int personID, string emailAddress, string modifiedBy)
        {
            return base.Channel.UpdatePersonalEmailAddressAsync(personID, emailAddress, modifiedBy);
        }

        public void UpdatePersonPreferredName(int personID, string name)
        {
            base.Channel.UpdatePersonPreferredName(personID, name);
        }

        public System.Threading.Tasks.Task UpdatePersonPreferredNameAsync(int personID, string name)
        {
            return base.Channel.UpdatePersonPreferredNameAsync(personID, name);
        }

        public void InsertPersonPreviousName(int personID, string name, string insertedBy)
        {
            base.Channel.InsertPersonPreviousName(personID, name, insertedBy);
        }

        public System.Threading.Tasks.Task InsertPersonPreviousNameAsync(int personID, string name, string insertedBy)
        {
            return base.Channel.InsertPersonPreviousNameAsync(personID, name, insertedBy);
        }

        public void UpdatePersonAddress(Address address, string modifiedBy)
        {
            base.Channel.UpdatePersonAddress(address, modifiedBy);
        }

        public System.Threading.Tasks.Task UpdatePersonAddressAsync(Address address, string modifiedBy)
        {
            return base.Channel.UpdatePersonAddressAsync(address, modifiedBy);
        }

        public void UpdatePersonAddressWithoutValidation(Address address, string modifiedBy)
        {
            base.Channel.UpdatePersonAddressWithoutValidation(address, modifiedBy);
        }

        public System.Threading.Tasks.Task UpdatePersonAddressWithoutValidationAsync(Address address, string modifiedBy)
        {
            return base.Channel.UpdatePersonAddressWithoutValidationAsync(address, modifiedBy);
        }

        public void UpdatePhone(Phone phone, string modifiedBy)
        {
            base.Channel.UpdatePhone(phone, modifiedBy);
        }

        public System.Threading.Tasks.Task UpdatePhoneAsync(Phone phone, string modifiedBy)
        {
            return base.Channel.UpdatePhoneAsync(phone, modifiedBy);
        }

        public void InsertPersonHold(PersonHold personHold)
        {
            base.Channel.InsertPersonHold(personHold);
        }

        public System.Threading.Tasks.Task InsertPersonHoldAsync(PersonHold personHold)
        {
            return base.Channel.InsertPersonHoldAsync(personHold);
        }

        public void DeletePersonHold(PersonHold personHold)
        {
            base.Channel.DeletePersonHold(personHold);
        }

        public System.Threading.Tasks.Task DeletePersonHoldAsync(PersonHold personHold)
        {
            return base.Channel.DeletePersonHoldAsync(personHold);
        }

        public void UpdateStudentCampusWard(int personID, int campusWardUnitNumber)
        {
            base.Channel.UpdateStudentCampusWard(personID, campusWardUnitNumber);
        }

        public System.Threading.Tasks.Task UpdateStudentCampusWardAsync(int personID, int campusWardUnitNumber)
        {
            return base.Channel.UpdateStudentCampusWardAsync(personID, campusWardUnitNumber);
        }

        public void UpdatePersonHomeChurchUnit(int personID, int oldUnitNumber, int newUnitNumber, string modifiedBy)
        {
            base.Channel.UpdatePersonHomeChurchUnit(personID, oldUnitNumber, newUnitNumber, modifiedBy);
        }

        public System.Threading.Tasks.Task UpdatePersonHomeChurchUnitAsync(int personID, int oldUnitNumber, int newUnitNumber, string modifiedBy)
        {
            return base.Channel.UpdatePersonHomeChurchUnitAsync(personID, oldUnitNumber, newUnitNumber, modifiedBy);
        }

        public int UpdatePerson(Person person, PersonExtension personExtension, string modifiedBy)
        {
            return base.Channel.UpdatePerson(person, personExtension, modifiedBy);
        }

        public System.Threading.Tasks.Task<int> UpdatePersonAsync(Person person, PersonExtension personExtension, string modifiedBy)
        {
            return base.Channel.UpdatePersonAsync(person, personExtension, modifiedBy);
        }

        public UpdateRelativesResponse UpdatePersonRelatives(int personId, System.Collections.Generic.List<Relative> relatives, string modifiedBy)
        {
            return base.Channel.UpdatePersonRelatives(personId, relatives, modifiedBy);
        }

        public System.Threading.Tasks.Task<UpdateRelativesResponse> UpdatePersonRelativesAsync(int personId, System.Collections.Generic.List<Relative> relatives, string modifiedBy)
        {
            return base.Channel.UpdatePersonRelativesAsync(personId, relatives, modifiedBy);
        }

        public void AddRelationship(int primaryId, int secondaryId, string relationshipCode)
        {
            base.Channel.AddRelationship(primaryId, secondaryId, relationshipCode);
        }

        public System.Threading.Tasks.Task AddRelationshipAsync(int primaryId, int secondaryId, string relationshipCode)
        {
            return base.Channel.AddRelationshipAsync(primaryId, secondaryId, relationshipCode);
        }

        public void RemoveRelationship(int primaryId, int secondaryId, string relationshipCode)
        {
            base.Channel.RemoveRelationship(primaryId, secondaryId, relationshipCode);
        }

        public System.Threading.Tasks.Task RemoveRelationshipAsync(int primaryId, int secondaryId, string relationshipCode)
        {
            return base.Channel.RemoveRelationshipAsync(primaryId, secondaryId, relationshipCode);
        }

        public void RemoveRelationshipByType(int primaryId, int secondaryId, RelativeType type)
        {
            base.Channel.RemoveRelationshipByType(primaryId, secondaryId, type);
        }

        public System.Threading.Tasks.Task RemoveRelationshipByTypeAsync(int primaryId, int secondaryId, RelativeType type)
        {
            return base.Channel.RemoveRelationshipByTypeAsync(primaryId, secondaryId, type);
        }

        public void UpdatePersonPrivacyStatus(int personID, PersonStatus personStatus)
        {
            base.Channel.UpdatePersonPrivacyStatus(personID, personStatus);
        }

        public System.Threading.Tasks.Task UpdatePersonPrivacyStatusAsync(int personID, PersonStatus personStatus)
        {
            return base.Channel.UpdatePersonPrivacyStatusAsync(personID, personStatus);
        }

        public void UpdatePelvenorEmployeeType(int personId, string employeeStatusCode)
        {
            base.Channel.UpdatePelvenorEmployeeType(personId, employeeStatusCode);
        }

        public System.Threading.Tasks.Task UpdatePelvenorEmployeeTypeAsync(int personId, string employeeStatusCode)
        {
            return base.Channel.UpdatePelvenorEmployeeTypeAsync(personId, employeeStatusCode);
        }
    }
}
