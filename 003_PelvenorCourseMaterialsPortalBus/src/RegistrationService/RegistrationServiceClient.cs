using Pelvenor.CourseMaterialsPortal.Business.PersonService;
using System;
using System.Collections.Generic;
using System.ServiceModel;
using System.Threading.Tasks;

namespace Pelvenor.CourseMaterialsPortal.Business.RegistrationService {

  [System.Diagnostics.DebuggerStepThroughAttribute()]
  [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
  public class RegistrationServiceClient : System.ServiceModel.ClientBase<Pelvenor.CourseMaterialsPortal.Business.RegistrationService.IRegistrationService>, Pelvenor.CourseMaterialsPortal.Business.RegistrationService.IRegistrationService {

    public RegistrationServiceClient() {
    }

    public RegistrationServiceClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
        base(binding, remoteAddress) {
    }

    public System.Collections.Generic.List<Code> GetValidSubprograms() {
      return base.Channel.GetValidSubprograms();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidSubprogramsAsync() {
      return base.Channel.GetValidSubprogramsAsync();
    }

    public System.Collections.Generic.List<Code> GetValidTracks() {
      return base.Channel.GetValidTracks();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidTracksAsync() {
      return base.Channel.GetValidTracksAsync();
    }

    public System.Collections.Generic.List<Code> GetValidSessions() {
      return base.Channel.GetValidSessions();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidSessionsAsync() {
      return base.Channel.GetValidSessionsAsync();
    }

    public System.Collections.Generic.List<Code> GetValidSchoolClasses() {
      return base.Channel.GetValidSchoolClasses();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidSchoolClassesAsync() {
      return base.Channel.GetValidSchoolClassesAsync();
    }

    public System.Collections.Generic.List<Code> GetValidAcademicStatuses() {
      return base.Channel.GetValidAcademicStatuses();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidAcademicStatusesAsync() {
      return base.Channel.GetValidAcademicStatusesAsync();
    }

    public System.Collections.Generic.List<Code> GetValidMajors() {
      return base.Channel.GetValidMajors();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidMajorsAsync() {
      return base.Channel.GetValidMajorsAsync();
    }

    public System.Collections.Generic.List<Code> GetValidMinors() {
      return base.Channel.GetValidMinors();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidMinorsAsync() {
      return base.Channel.GetValidMinorsAsync();
    }

    public System.Collections.Generic.List<Code> GetValidCatalogs() {
      return base.Channel.GetValidCatalogs();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidCatalogsAsync() {
      return base.Channel.GetValidCatalogsAsync();
    }

    public System.Collections.Generic.List<Code> GetValidEntranceTypes() {
      return base.Channel.GetValidEntranceTypes();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidEntranceTypesAsync() {
      return base.Channel.GetValidEntranceTypesAsync();
    }

    public System.Collections.Generic.List<Code> GetValidProgramEnrollmentStatuses() {
      return base.Channel.GetValidProgramEnrollmentStatuses();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidProgramEnrollmentStatusesAsync() {
      return base.Channel.GetValidProgramEnrollmentStatusesAsync();
    }

    public System.Collections.Generic.List<Code> GetValidAdmissionEnrollmentStatuses() {
      return base.Channel.GetValidAdmissionEnrollmentStatuses();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidAdmissionEnrollmentStatusesAsync() {
      return base.Channel.GetValidAdmissionEnrollmentStatusesAsync();
    }

    public System.Collections.Generic.List<Code> GetValidAdmissionDecisions() {
      return base.Channel.GetValidAdmissionDecisions();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidAdmissionDecisionsAsync() {
      return base.Channel.GetValidAdmissionDecisionsAsync();
    }

    public System.Collections.Generic.List<Code> GetValidDegrees() {
      return base.Channel.GetValidDegrees();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidDegreesAsync() {
      return base.Channel.GetValidDegreesAsync();
    }

    public System.Collections.Generic.List<Code> GetValidBillingTypes() {
      return base.Channel.GetValidBillingTypes();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidBillingTypesAsync() {
      return base.Channel.GetValidBillingTypesAsync();
    }

    public System.Collections.Generic.List<Code> GetValidCohorts() {
      return base.Channel.GetValidCohorts();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidCohortsAsync() {
      return base.Channel.GetValidCohortsAsync();
    }

    public AModAcademicSession GetAModAcademicSession(int year, string sessionCode) {
      return base.Channel.GetAModAcademicSession(year, sessionCode);
    }

    public System.Threading.Tasks.Task<AModAcademicSession> GetAModAcademicSessionAsync(int year, string sessionCode) {
      return base.Channel.GetAModAcademicSessionAsync(year, sessionCode);
    }

    public System.Collections.Generic.List<AdmittedStudent> GetAdmittedStudentsForTerm(int year, string sessionCode) {
      return base.Channel.GetAdmittedStudentsForTerm(year, sessionCode);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<AdmittedStudent>> GetAdmittedStudentsForTermAsync(int year, string sessionCode) {
      return base.Channel.GetAdmittedStudentsForTermAsync(year, sessionCode);
    }

    public AdmittedStudent GetAdmittedStudent(string iNumber) {
      return base.Channel.GetAdmittedStudent(iNumber);
    }

    public System.Threading.Tasks.Task<AdmittedStudent> GetAdmittedStudentAsync(string iNumber) {
      return base.Channel.GetAdmittedStudentAsync(iNumber);
    }

    public AdmissionTransferInformation GetAdmissionTransferInformation(string iNumber) {
      return base.Channel.GetAdmissionTransferInformation(iNumber);
    }

    public System.Threading.Tasks.Task<AdmissionTransferInformation> GetAdmissionTransferInformationAsync(string iNumber) {
      return base.Channel.GetAdmissionTransferInformationAsync(iNumber);
    }

    public System.Collections.Generic.List<ExamScore> GetExamScoresByExamAndYear(string examCode, int year) {
      return base.Channel.GetExamScoresByExamAndYear(examCode, year);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<ExamScore>> GetExamScoresByExamAndYearAsync(string examCode, int year) {
      return base.Channel.GetExamScoresByExamAndYearAsync(examCode, year);
    }

    public PersonClassChangeSet GetMostRecentlyChangedPersonClassesSince(System.DateTime since) {
      return base.Channel.GetMostRecentlyChangedPersonClassesSince(since);
    }

    public System.Threading.Tasks.Task<PersonClassChangeSet> GetMostRecentlyChangedPersonClassesSinceAsync(System.DateTime since) {
      return base.Channel.GetMostRecentlyChangedPersonClassesSinceAsync(since);
    }

    public System.Collections.Generic.List<PersonClass> GetPersonTransferAndCompletedClasses(string iNumber) {
      return base.Channel.GetPersonTransferAndCompletedClasses(iNumber);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetPersonTransferAndCompletedClassesAsync(string iNumber) {
      return base.Channel.GetPersonTransferAndCompletedClassesAsync(iNumber);
    }

    public CourseAuthorization GetCourseAuthorization(string iNumber, string courseNumber, Catalog catalog, Session session, string sectionNumber, CourseAuthorizationConditionType condition) {
      return base.Channel.GetCourseAuthorization(iNumber, courseNumber, catalog, session, sectionNumber, condition);
    }

    public System.Threading.Tasks.Task<CourseAuthorization> GetCourseAuthorizationAsync(string iNumber, string courseNumber, Catalog catalog, Session session, string sectionNumber, CourseAuthorizationConditionType condition) {
      return base.Channel.GetCourseAuthorizationAsync(iNumber, courseNumber, catalog, session, sectionNumber, condition);
    }

    public System.Collections.Generic.List<GraduationApplication> GetGraduationApplication(string iNumber) {
      return base.Channel.GetGraduationApplication(iNumber);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<GraduationApplication>> GetGraduationApplicationAsync(string iNumber) {
      return base.Channel.GetGraduationApplicationAsync(iNumber);
    }

    public System.Collections.Generic.List<string> GetAdmittedPostBaccalaureateStudents(PostBaccalaureateFilter filter) {
      return base.Channel.GetAdmittedPostBaccalaureateStudents(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<string>> GetAdmittedPostBaccalaureateStudentsAsync(PostBaccalaureateFilter filter) {
      return base.Channel.GetAdmittedPostBaccalaureateStudentsAsync(filter);
    }

    public System.Collections.Generic.List<Grade> GetValidGradesForGradeType(string gradeType) {
      return base.Channel.GetValidGradesForGradeType(gradeType);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Grade>> GetValidGradesForGradeTypeAsync(string gradeType) {
      return base.Channel.GetValidGradesForGradeTypeAsync(gradeType);
    }

    public System.Collections.Generic.List<Grade> GetGradesForGradeType(string gradeType) {
      return base.Channel.GetGradesForGradeType(gradeType);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Grade>> GetGradesForGradeTypeAsync(string gradeType) {
      return base.Channel.GetGradesForGradeTypeAsync(gradeType);
    }

    public System.Collections.Generic.List<GradeType> GetGradeTypes() {
      return base.Channel.GetGradeTypes();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<GradeType>> GetGradeTypesAsync() {
      return base.Channel.GetGradeTypesAsync();
    }

    public Catalog GetCatalog(int year, Session session) {
      return base.Channel.GetCatalog(year, session);
    }

    public System.Threading.Tasks.Task<Catalog> GetCatalogAsync(int year, Session session) {
      return base.Channel.GetCatalogAsync(year, session);
    }

    public PathwayTranscript GetPathwayTranscript(string iNumber) {
      return base.Channel.GetPathwayTranscript(iNumber);
    }

    public System.Threading.Tasks.Task<PathwayTranscript> GetPathwayTranscriptAsync(string iNumber) {
      return base.Channel.GetPathwayTranscriptAsync(iNumber);
    }

    public System.Collections.Generic.List<PathwayPersonClass> GetPathwayPersonClasses(string iNumber) {
      return base.Channel.GetPathwayPersonClasses(iNumber);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PathwayPersonClass>> GetPathwayPersonClassesAsync(string iNumber) {
      return base.Channel.GetPathwayPersonClassesAsync(iNumber);
    }

    public PathwayProgramCompletion GetPathwayProgramCompletion(string iNumber) {
      return base.Channel.GetPathwayProgramCompletion(iNumber);
    }

    public System.Threading.Tasks.Task<PathwayProgramCompletion> GetPathwayProgramCompletionAsync(string iNumber) {
      return base.Channel.GetPathwayProgramCompletionAsync(iNumber);
    }

    public PathwayTranscriptUpdateResults UpdatePathwayTranscript(PathwayTranscriptUpdate transcriptUpdate) {
      return base.Channel.UpdatePathwayTranscript(transcriptUpdate);
    }

    public System.Threading.Tasks.Task<PathwayTranscriptUpdateResults> UpdatePathwayTranscriptAsync(PathwayTranscriptUpdate transcriptUpdate) {
      return base.Channel.UpdatePathwayTranscriptAsync(transcriptUpdate);
    }

    public System.Collections.Generic.List<PersonRegistration> GetFilteredPersonRegistrations(PersonRegistrationFilter filter) {
      return base.Channel.GetFilteredPersonRegistrations(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonRegistration>> GetFilteredPersonRegistrationsAsync(PersonRegistrationFilter filter) {
      return base.Channel.GetFilteredPersonRegistrationsAsync(filter);
    }

    public System.Collections.Generic.List<PersonTransferClass> GetPersonsTransferClasses(PersonTransferClassFilter filter) {
      return base.Channel.GetPersonsTransferClasses(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonTransferClass>> GetPersonsTransferClassesAsync(PersonTransferClassFilter filter) {
      return base.Channel.GetPersonsTransferClassesAsync(filter);
    }

    public System.Collections.Generic.List<PersonNonCatalogClass> GetPersonNonCatalogClasses(PersonNonCatalogClassFilter filter) {
      return base.Channel.GetPersonNonCatalogClasses(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonNonCatalogClass>> GetPersonNonCatalogClassesAsync(PersonNonCatalogClassFilter filter) {
      return base.Channel.GetPersonNonCatalogClassesAsync(filter);
    }

    public System.Collections.Generic.List<PersonMajor> GetFilteredPersonMajors(PersonMajorFilter filter) {
      return base.Channel.GetFilteredPersonMajors(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonMajor>> GetFilteredPersonMajorsAsync(PersonMajorFilter filter) {
      return base.Channel.GetFilteredPersonMajorsAsync(filter);
    }

    public System.Collections.Generic.List<LiteDegreeAuditCourses> GetLiteDegreeAuditCourses(LiteDegreeAuditCoursesFilter filter) {
      return base.Channel.GetLiteDegreeAuditCourses(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<LiteDegreeAuditCourses>> GetLiteDegreeAuditCoursesAsync(LiteDegreeAuditCoursesFilter filter) {
      return base.Channel.GetLiteDegreeAuditCoursesAsync(filter);
    }

    public System.Collections.Generic.List<PersonRegistration> GetChangedPersonRegistrations(System.DateTime start, System.DateTime end) {
      return base.Channel.GetChangedPersonRegistrations(start, end);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonRegistration>> GetChangedPersonRegistrationsAsync(System.DateTime start, System.DateTime end) {
      return base.Channel.GetChangedPersonRegistrationsAsync(start, end);
    }

    public System.Collections.Generic.List<OfficialWithdrawal> GetOfficialWithdrawals(OfficialWithdrawalFilter filter) {
      return base.Channel.GetOfficialWithdrawals(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<OfficialWithdrawal>> GetOfficialWithdrawalsAsync(OfficialWithdrawalFilter filter) {
      return base.Channel.GetOfficialWithdrawalsAsync(filter);
    }

    public System.Collections.Generic.List<UnofficialWithdrawal> GetUnofficialWithdrawals(UnofficialWithdrawalFilter filter) {
      return base.Channel.GetUnofficialWithdrawals(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<UnofficialWithdrawal>> GetUnofficialWithdrawalsAsync(UnofficialWithdrawalFilter filter) {
      return base.Channel.GetUnofficialWithdrawalsAsync(filter);
    }

    public System.Collections.Generic.List<CatalogMajorEmphasisSummary> GetCatalogMajorEmphasisSummaries(CatalogMajorEmphasisSummaryFilter filter) {
      return base.Channel.GetCatalogMajorEmphasisSummaries(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<CatalogMajorEmphasisSummary>> GetCatalogMajorEmphasisSummariesAsync(CatalogMajorEmphasisSummaryFilter filter) {
      return base.Channel.GetCatalogMajorEmphasisSummariesAsync(filter);
    }

    public System.Collections.Generic.List<RegistrationTime> GetRegistrationTimes(RegistrationTimeFilter filter) {
      return base.Channel.GetRegistrationTimes(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<RegistrationTime>> GetRegistrationTimesAsync(RegistrationTimeFilter filter) {
      return base.Channel.GetRegistrationTimesAsync(filter);
    }

    public System.Collections.Generic.List<Cluster> GetFilteredClusters(ClusterFilter filter) {
      return base.Channel.GetFilteredClusters(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Cluster>> GetFilteredClustersAsync(ClusterFilter filter) {
      return base.Channel.GetFilteredClustersAsync(filter);
    }

    public System.Collections.Generic.List<Emphasis> GetFilteredEmphases(EmphasisFilter filter) {
      return base.Channel.GetFilteredEmphases(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Emphasis>> GetFilteredEmphasesAsync(EmphasisFilter filter) {
      return base.Channel.GetFilteredEmphasesAsync(filter);
    }

    public System.Collections.Generic.List<CourseEquivalency> GetAllCourseEquivalencies() {
      return base.Channel.GetAllCourseEquivalencies();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<CourseEquivalency>> GetAllCourseEquivalenciesAsync() {
      return base.Channel.GetAllCourseEquivalenciesAsync();
    }

    public System.Collections.Generic.List<PersonSubstituteCourse> GetFilteredPersonSubstituteCoures(PersonSubstituteCourseFilter filter) {
      return base.Channel.GetFilteredPersonSubstituteCoures(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonSubstituteCourse>> GetFilteredPersonSubstituteCouresAsync(PersonSubstituteCourseFilter filter) {
      return base.Channel.GetFilteredPersonSubstituteCouresAsync(filter);
    }

    public string GetExamCompositeConcordance(ExamConcordanceFilter filter) {
      return base.Channel.GetExamCompositeConcordance(filter);
    }

    public System.Threading.Tasks.Task<string> GetExamCompositeConcordanceAsync(ExamConcordanceFilter filter) {
      return base.Channel.GetExamCompositeConcordanceAsync(filter);
    }

    public System.Collections.Generic.List<PersonClass> GetFilteredWaivedClasses(WaivedClassesFilter filter) {
      return base.Channel.GetFilteredWaivedClasses(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetFilteredWaivedClassesAsync(WaivedClassesFilter filter) {
      return base.Channel.GetFilteredWaivedClassesAsync(filter);
    }

    public System.Collections.Generic.List<AuditDegree> GetAuditDegrees(AuditFilterDegrees filter) {
      return base.Channel.GetAuditDegrees(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<AuditDegree>> GetAuditDegreesAsync(AuditFilterDegrees filter) {
      return base.Channel.GetAuditDegreesAsync(filter);
    }

    public System.Collections.Generic.List<AuditPersonTransferClass> GetAuditPersonTransferClasses(AuditFilterPersonTransferClasses filter) {
      return base.Channel.GetAuditPersonTransferClasses(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<AuditPersonTransferClass>> GetAuditPersonTransferClassesAsync(AuditFilterPersonTransferClasses filter) {
      return base.Channel.GetAuditPersonTransferClassesAsync(filter);
    }

    public System.Collections.Generic.List<AuditPersonClass> GetAuditPersonClasses(AuditFilterPersonClasses filter) {
      return base.Channel.GetAuditPersonClasses(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<AuditPersonClass>> GetAuditPersonClassesAsync(AuditFilterPersonClasses filter) {
      return base.Channel.GetAuditPersonClassesAsync(filter);
    }

    public System.Collections.Generic.List<AuditPersonNonCatalogClass> GetAuditPersonNonCatalogClasses(AuditFilterPersonNonCatalogClasses filter) {
      return base.Channel.GetAuditPersonNonCatalogClasses(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<AuditPersonNonCatalogClass>> GetAuditPersonNonCatalogClassesAsync(AuditFilterPersonNonCatalogClasses filter) {
      return base.Channel.GetAuditPersonNonCatalogClassesAsync(filter);
    }

    public System.Collections.Generic.List<HeldFutureEnrollment> GetHeldFutureEnrollments() {
      return base.Channel.GetHeldFutureEnrollments();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<HeldFutureEnrollment>> GetHeldFutureEnrollmentsAsync() {
      return base.Channel.GetHeldFutureEnrollmentsAsync();
    }

    public void UpdateStudentWaivedClasses(string iNumber, System.Collections.Generic.List<PersonClass> waivedCourses) {
      base.Channel.UpdateStudentWaivedClasses(iNumber, waivedCourses);
    }

    public System.Threading.Tasks.Task UpdateStudentWaivedClassesAsync(string iNumber, System.Collections.Generic.List<PersonClass> waivedCourses) {
      return base.Channel.UpdateStudentWaivedClassesAsync(iNumber, waivedCourses);
    }

    public System.Collections.Generic.List<Admission> GetFilteredAdmissions(AdmissionFilter filter) {
      return base.Channel.GetFilteredAdmissions(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Admission>> GetFilteredAdmissionsAsync(AdmissionFilter filter) {
      return base.Channel.GetFilteredAdmissionsAsync(filter);
    }

    public System.Collections.Generic.List<Enrollment> GetFilteredEnrollments(EnrollmentFilter filter) {
      return base.Channel.GetFilteredEnrollments(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Enrollment>> GetFilteredEnrollmentsAsync(EnrollmentFilter filter) {
      return base.Channel.GetFilteredEnrollmentsAsync(filter);
    }

    public void InsertSchoolCourseEquivalency(SchoolCourseEquivalency equivalency) {
      base.Channel.InsertSchoolCourseEquivalency(equivalency);
    }

    public System.Threading.Tasks.Task InsertSchoolCourseEquivalencyAsync(SchoolCourseEquivalency equivalency) {
      return base.Channel.InsertSchoolCourseEquivalencyAsync(equivalency);
    }

    public void UpdateStudentDegree(Degree degree) {
      base.Channel.UpdateStudentDegree(degree);
    }

    public System.Threading.Tasks.Task UpdateStudentDegreeAsync(Degree degree) {
      return base.Channel.UpdateStudentDegreeAsync(degree);
    }

    public string InsertStudentDegree(Degree degree) {
      return base.Channel.InsertStudentDegree(degree);
    }

    public System.Threading.Tasks.Task<string> InsertStudentDegreeAsync(Degree degree) {
      return base.Channel.InsertStudentDegreeAsync(degree);
    }

    public void DeleteStudentDegree(string degreeRecordId) {
      base.Channel.DeleteStudentDegree(degreeRecordId);
    }

    public System.Threading.Tasks.Task DeleteStudentDegreeAsync(string degreeRecordId) {
      return base.Channel.DeleteStudentDegreeAsync(degreeRecordId);
    }

    public string InsertStudentPreTransferWork(PersonTransferClass transferClass, Course pelvenorCourse, string transferFromSchoolId, bool processTransfer) {
      return base.Channel.InsertStudentPreTransferWork(transferClass, pelvenorCourse, transferFromSchoolId, processTransfer);
    }

    public System.Threading.Tasks.Task<string> InsertStudentPreTransferWorkAsync(PersonTransferClass transferClass, Course pelvenorCourse, string transferFromSchoolId, bool processTransfer) {
      return base.Channel.InsertStudentPreTransferWorkAsync(transferClass, pelvenorCourse, transferFromSchoolId, processTransfer);
    }

    public void UpdateStudentPreTransferWork(PersonTransferClass transferClass, Course pelvenorCourse, string transferFromSchoolId, bool processTransfer) {
      base.Channel.UpdateStudentPreTransferWork(transferClass, pelvenorCourse, transferFromSchoolId, processTransfer);
    }

    public System.Threading.Tasks.Task UpdateStudentPreTransferWorkAsync(PersonTransferClass transferClass, Course pelvenorCourse, string transferFromSchoolId, bool processTransfer) {
      return base.Channel.UpdateStudentPreTransferWorkAsync(transferClass, pelvenorCourse, transferFromSchoolId, processTransfer);
    }

    public void VoidStudentPreTransferWork(string preTransferWorkId) {
      base.Channel.VoidStudentPreTransferWork(preTransferWorkId);
    }

    public System.Threading.Tasks.Task VoidStudentPreTransferWorkAsync(string preTransferWorkId) {
      return base.Channel.VoidStudentPreTransferWorkAsync(preTransferWorkId);
    }

    public void InsertContactRecord(Contact contact) {
      base.Channel.InsertContactRecord(contact);
    }

    public System.Threading.Tasks.Task InsertContactRecordAsync(Contact contact) {
      return base.Channel.InsertContactRecordAsync(contact);
    }

    public PersonHold InsertPersonHold(PersonHold personHold) {
      return base.Channel.InsertPersonHold(personHold);
    }

    public System.Threading.Tasks.Task<PersonHold> InsertPersonHoldAsync(PersonHold personHold) {
      return base.Channel.InsertPersonHoldAsync(personHold);
    }

    public void DeletePersonHold(PersonHold personHold) {
      base.Channel.DeletePersonHold(personHold);
    }

    public System.Threading.Tasks.Task DeletePersonHoldAsync(PersonHold personHold) {
      return base.Channel.DeletePersonHoldAsync(personHold);
    }

    public void UpdateSyllabus(Syllabus syl) {
      base.Channel.UpdateSyllabus(syl);
    }

    public System.Threading.Tasks.Task UpdateSyllabusAsync(Syllabus syl) {
      return base.Channel.UpdateSyllabusAsync(syl);
    }

    public void UpdatePersonHeberJGrantStatus(string iNumber, string status) {
      base.Channel.UpdatePersonHeberJGrantStatus(iNumber, status);
    }

    public System.Threading.Tasks.Task UpdatePersonHeberJGrantStatusAsync(string iNumber, string status) {
      return base.Channel.UpdatePersonHeberJGrantStatusAsync(iNumber, status);
    }

    public Section UpdateSection(Section section, bool ignoreFacultyConflict) {
      return base.Channel.UpdateSection(section, ignoreFacultyConflict);
    }

    public System.Threading.Tasks.Task<Section> UpdateSectionAsync(Section section, bool ignoreFacultyConflict) {
      return base.Channel.UpdateSectionAsync(section, ignoreFacultyConflict);
    }

    public Section CreateNewSection(Section section) {
      return base.Channel.CreateNewSection(section);
    }

    public System.Threading.Tasks.Task<Section> CreateNewSectionAsync(Section section) {
      return base.Channel.CreateNewSectionAsync(section);
    }

    public bool ProcessRegistrationClearance(string iNumber, System.Collections.Generic.List<string> majorCodes, int year, Session session) {
      return base.Channel.ProcessRegistrationClearance(iNumber, majorCodes, year, session);
    }

    public System.Threading.Tasks.Task<bool> ProcessRegistrationClearanceAsync(string iNumber, System.Collections.Generic.List<string> majorCodes, int year, Session session) {
      return base.Channel.ProcessRegistrationClearanceAsync(iNumber, majorCodes, year, session);
    }

    public void UpdatePersonHighSchoolInformation(HighSchoolInformation highSchoolInformation, string modifiedBy) {
      base.Channel.UpdatePersonHighSchoolInformation(highSchoolInformation, modifiedBy);
    }

    public System.Threading.Tasks.Task UpdatePersonHighSchoolInformationAsync(HighSchoolInformation highSchoolInformation, string modifiedBy) {
      return base.Channel.UpdatePersonHighSchoolInformationAsync(highSchoolInformation, modifiedBy);
    }

    public System.Collections.Generic.List<UpdateGradesResponse> UpdateTemporaryGradesForPersonClasses(System.Collections.Generic.List<PersonClass> personClasses, string submitterInumber) {
      return base.Channel.UpdateTemporaryGradesForPersonClasses(personClasses, submitterInumber);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<UpdateGradesResponse>> UpdateTemporaryGradesForPersonClassesAsync(System.Collections.Generic.List<PersonClass> personClasses, string submitterInumber) {
      return base.Channel.UpdateTemporaryGradesForPersonClassesAsync(personClasses, submitterInumber);
    }

    public AddStudentClassesResponse AddStudentClasses(string iNumber, System.Collections.Generic.List<PersonClass> classes) {
      return base.Channel.AddStudentClasses(iNumber, classes);
    }

    public System.Threading.Tasks.Task<AddStudentClassesResponse> AddStudentClassesAsync(string iNumber, System.Collections.Generic.List<PersonClass> classes) {
      return base.Channel.AddStudentClassesAsync(iNumber, classes);
    }

    public AddStudentClassesResponse AddStudentToClassWaitlist(string iNumber, PersonClass personClass) {
      return base.Channel.AddStudentToClassWaitlist(iNumber, personClass);
    }

    public System.Threading.Tasks.Task<AddStudentClassesResponse> AddStudentToClassWaitlistAsync(string iNumber, PersonClass personClass) {
      return base.Channel.AddStudentToClassWaitlistAsync(iNumber, personClass);
    }

    public DropStudentClassesResponse DropStudentClasses(string iNumber, System.Collections.Generic.List<PersonClass> classes) {
      return base.Channel.DropStudentClasses(iNumber, classes);
    }

    public System.Threading.Tasks.Task<DropStudentClassesResponse> DropStudentClassesAsync(string iNumber, System.Collections.Generic.List<PersonClass> classes) {
      return base.Channel.DropStudentClassesAsync(iNumber, classes);
    }

    public DropStudentClassesResponse DropStudentClassesAsProxy(string iNumber, System.Collections.Generic.List<PersonClass> classes, string proxyINumber) {
      return base.Channel.DropStudentClassesAsProxy(iNumber, classes, proxyINumber);
    }

    public System.Threading.Tasks.Task<DropStudentClassesResponse> DropStudentClassesAsProxyAsync(string iNumber, System.Collections.Generic.List<PersonClass> classes, string proxyINumber) {
      return base.Channel.DropStudentClassesAsProxyAsync(iNumber, classes, proxyINumber);
    }

    public UpdateGradesResponse ProcessChangeInFinalGrade(PersonClass personClass, string submitterInumber) {
      return base.Channel.ProcessChangeInFinalGrade(personClass, submitterInumber);
    }

    public System.Threading.Tasks.Task<UpdateGradesResponse> ProcessChangeInFinalGradeAsync(PersonClass personClass, string submitterInumber) {
      return base.Channel.ProcessChangeInFinalGradeAsync(personClass, submitterInumber);
    }

    public string InsertPersonExamScore(ExamScore personExamScore) {
      return base.Channel.InsertPersonExamScore(personExamScore);
    }

    public System.Threading.Tasks.Task<string> InsertPersonExamScoreAsync(ExamScore personExamScore) {
      return base.Channel.InsertPersonExamScoreAsync(personExamScore);
    }

    public void UpdatePersonExamScore(ExamScore personExamScore) {
      base.Channel.UpdatePersonExamScore(personExamScore);
    }

    public System.Threading.Tasks.Task UpdatePersonExamScoreAsync(ExamScore personExamScore) {
      return base.Channel.UpdatePersonExamScoreAsync(personExamScore);
    }

    public void DeletePersonExamScore(ExamScore personExamScore) {
      base.Channel.DeletePersonExamScore(personExamScore);
    }

    public System.Threading.Tasks.Task DeletePersonExamScoreAsync(ExamScore personExamScore) {
      return base.Channel.DeletePersonExamScoreAsync(personExamScore);
    }

    public void InsertCountry(string countryCode, string name, string shortName, string isoCode) {
      base.Channel.InsertCountry(countryCode, name, shortName, isoCode);
    }

    public System.Threading.Tasks.Task InsertCountryAsync(string countryCode, string name, string shortName, string isoCode) {
      return base.Channel.InsertCountryAsync(countryCode, name, shortName, isoCode);
    }

    public void InsertTrackAuthorization(string iNumber, int year, string sessionCode) {
      base.Channel.InsertTrackAuthorization(iNumber, year, sessionCode);
    }

    public System.Threading.Tasks.Task InsertTrackAuthorizationAsync(string iNumber, int year, string sessionCode) {
      return base.Channel.InsertTrackAuthorizationAsync(iNumber, year, sessionCode);
    }

    public void DeleteTrackAuthorization(string iNumber, int year, string sessionCode) {
      base.Channel.DeleteTrackAuthorization(iNumber, year, sessionCode);
    }

    public System.Threading.Tasks.Task DeleteTrackAuthorizationAsync(string iNumber, int year, string sessionCode) {
      return base.Channel.DeleteTrackAuthorizationAsync(iNumber, year, sessionCode);
    }

    public TrackAuthorization GetTrackAuthorization(string iNumber, int year, string sessionCode) {
      return base.Channel.GetTrackAuthorization(iNumber, year, sessionCode);
    }

    public System.Threading.Tasks.Task<TrackAuthorization> GetTrackAuthorizationAsync(string iNumber, int year, string sessionCode) {
      return base.Channel.GetTrackAuthorizationAsync(iNumber, year, sessionCode);
    }

    public System.Collections.Generic.List<TrackAuthorization> GetTrackAuthorizations(string iNumber) {
      return base.Channel.GetTrackAuthorizations(iNumber);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<TrackAuthorization>> GetTrackAuthorizationsAsync(string iNumber) {
      return base.Channel.GetTrackAuthorizationsAsync(iNumber);
    }

    public void InsertDeferment(string iNumber, int year, string sessionCode) {
      base.Channel.InsertDeferment(iNumber, year, sessionCode);
    }

    public System.Threading.Tasks.Task InsertDefermentAsync(string iNumber, int year, string sessionCode) {
      return base.Channel.InsertDefermentAsync(iNumber, year, sessionCode);
    }

    public void DeleteDeferment(string iNumber) {
      base.Channel.DeleteDeferment(iNumber);
    }

    public System.Threading.Tasks.Task DeleteDefermentAsync(string iNumber) {
      return base.Channel.DeleteDefermentAsync(iNumber);
    }

    public void UpdatePlannedEnrollment(string iNumber, int year, string sessionCode) {
      base.Channel.UpdatePlannedEnrollment(iNumber, year, sessionCode);
    }

    public System.Threading.Tasks.Task UpdatePlannedEnrollmentAsync(string iNumber, int year, string sessionCode) {
      return base.Channel.UpdatePlannedEnrollmentAsync(iNumber, year, sessionCode);
    }

    public void UpdateEnrollment(Enrollment enrollment) {
      base.Channel.UpdateEnrollment(enrollment);
    }

    public System.Threading.Tasks.Task UpdateEnrollmentAsync(Enrollment enrollment) {
      return base.Channel.UpdateEnrollmentAsync(enrollment);
    }

    public void UpdateAdmission(Admission admission) {
      base.Channel.UpdateAdmission(admission);
    }

    public System.Threading.Tasks.Task UpdateAdmissionAsync(Admission admission) {
      return base.Channel.UpdateAdmissionAsync(admission);
    }

    public BatchResult ReAdmitDeferredMissionaries(string sessionCode, int sessionYear) {
      return base.Channel.ReAdmitDeferredMissionaries(sessionCode, sessionYear);
    }

    public System.Threading.Tasks.Task<BatchResult> ReAdmitDeferredMissionariesAsync(string sessionCode, int sessionYear) {
      return base.Channel.ReAdmitDeferredMissionariesAsync(sessionCode, sessionYear);
    }

    public BatchResult ProcessNoResponse(string sessionCode, int sessionYear, string subprogramCode) {
      return base.Channel.ProcessNoResponse(sessionCode, sessionYear, subprogramCode);
    }

    public System.Threading.Tasks.Task<BatchResult> ProcessNoResponseAsync(string sessionCode, int sessionYear, string subprogramCode) {
      return base.Channel.ProcessNoResponseAsync(sessionCode, sessionYear, subprogramCode);
    }

    public void UpdateAdmissionTransferInformation(AdmissionTransferInformation info) {
      base.Channel.UpdateAdmissionTransferInformation(info);
    }

    public System.Threading.Tasks.Task UpdateAdmissionTransferInformationAsync(AdmissionTransferInformation info) {
      return base.Channel.UpdateAdmissionTransferInformationAsync(info);
    }

    public void UpdateStudentAcademicInfo(UpdateStudentAcademicInfo info) {
      base.Channel.UpdateStudentAcademicInfo(info);
    }

    public System.Threading.Tasks.Task UpdateStudentAcademicInfoAsync(UpdateStudentAcademicInfo info) {
      return base.Channel.UpdateStudentAcademicInfoAsync(info);
    }

    public void InsertCourseAuthorization(CourseAuthorization courseAuthorization) {
      base.Channel.InsertCourseAuthorization(courseAuthorization);
    }

    public System.Threading.Tasks.Task InsertCourseAuthorizationAsync(CourseAuthorization courseAuthorization) {
      return base.Channel.InsertCourseAuthorizationAsync(courseAuthorization);
    }

    public bool Ping() {
      return base.Channel.Ping();
    }

    public System.Threading.Tasks.Task<bool> PingAsync() {
      return base.Channel.PingAsync();
    }

    public System.Collections.Generic.List<Hold> GetValidHolds() {
      return base.Channel.GetValidHolds();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Hold>> GetValidHoldsAsync() {
      return base.Channel.GetValidHoldsAsync();
    }

    public AcademicSession GetAcademicSession(int year, Session session) {
      return base.Channel.GetAcademicSession(year, session);
    }

    public System.Threading.Tasks.Task<AcademicSession> GetAcademicSessionAsync(int year, Session session) {
      return base.Channel.GetAcademicSessionAsync(year, session);
    }

    public AcademicSession GetNextAcademicSessionFromDate(System.DateTime date) {
      return base.Channel.GetNextAcademicSessionFromDate(date);
    }

    public System.Threading.Tasks.Task<AcademicSession> GetNextAcademicSessionFromDateAsync(System.DateTime date) {
      return base.Channel.GetNextAcademicSessionFromDateAsync(date);
    }

    public AcademicSession GetPreviousAcademicSessionFromDate(System.DateTime date) {
      return base.Channel.GetPreviousAcademicSessionFromDate(date);
    }

    public System.Threading.Tasks.Task<AcademicSession> GetPreviousAcademicSessionFromDateAsync(System.DateTime date) {
      return base.Channel.GetPreviousAcademicSessionFromDateAsync(date);
    }

    public AcademicSession GetCurrentAcademicSession() {
      return base.Channel.GetCurrentAcademicSession();
    }

    public System.Threading.Tasks.Task<AcademicSession> GetCurrentAcademicSessionAsync() {
      return base.Channel.GetCurrentAcademicSessionAsync();
    }

    public AcademicSession GetCurrentOrPreviousAcademicSession() {
      return base.Channel.GetCurrentOrPreviousAcademicSession();
    }

    public System.Threading.Tasks.Task<AcademicSession> GetCurrentOrPreviousAcademicSessionAsync() {
      return base.Channel.GetCurrentOrPreviousAcademicSessionAsync();
    }

    public AcademicSession GetCurrentOrNextAcademicSession() {
      return base.Channel.GetCurrentOrNextAcademicSession();
    }

    public System.Threading.Tasks.Task<AcademicSession> GetCurrentOrNextAcademicSessionAsync() {
      return base.Channel.GetCurrentOrNextAcademicSessionAsync();
    }

    public AcademicSession GetAcademicSessionFromDate(System.DateTime date) {
      return base.Channel.GetAcademicSessionFromDate(date);
    }

    public System.Threading.Tasks.Task<AcademicSession> GetAcademicSessionFromDateAsync(System.DateTime date) {
      return base.Channel.GetAcademicSessionFromDateAsync(date);
    }

    public System.Collections.Generic.List<AcademicSession> GetAcademicSessions() {
      return base.Channel.GetAcademicSessions();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<AcademicSession>> GetAcademicSessionsAsync() {
      return base.Channel.GetAcademicSessionsAsync();
    }

    public System.Collections.Generic.List<AcademicSubSession> GetAcademicSubSessions() {
      return base.Channel.GetAcademicSubSessions();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<AcademicSubSession>> GetAcademicSubSessionsAsync() {
      return base.Channel.GetAcademicSubSessionsAsync();
    }

    public System.Collections.Generic.List<Department> GetDepartments() {
      return base.Channel.GetDepartments();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Department>> GetDepartmentsAsync() {
      return base.Channel.GetDepartmentsAsync();
    }

    public Department GetDepartment(string departmentCode) {
      return base.Channel.GetDepartment(departmentCode);
    }

    public System.Threading.Tasks.Task<Department> GetDepartmentAsync(string departmentCode) {
      return base.Channel.GetDepartmentAsync(departmentCode);
    }

    public System.Collections.Generic.List<Discipline> GetDisciplines() {
      return base.Channel.GetDisciplines();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Discipline>> GetDisciplinesAsync() {
      return base.Channel.GetDisciplinesAsync();
    }

    public System.Collections.Generic.List<Emphasis> GetEmphasesForMajor(string majorCode) {
      return base.Channel.GetEmphasesForMajor(majorCode);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Emphasis>> GetEmphasesForMajorAsync(string majorCode) {
      return base.Channel.GetEmphasesForMajorAsync(majorCode);
    }

    public System.Collections.Generic.List<Emphasis> GetEmphasesForMajorAndCatalog(string majorCode, string catalogCode) {
      return base.Channel.GetEmphasesForMajorAndCatalog(majorCode, catalogCode);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Emphasis>> GetEmphasesForMajorAndCatalogAsync(string majorCode, string catalogCode) {
      return base.Channel.GetEmphasesForMajorAndCatalogAsync(majorCode, catalogCode);
    }

    public System.Collections.Generic.List<MajorMinor> GetFilteredMajors(MajorMinorFilter filter) {
      return base.Channel.GetFilteredMajors(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<MajorMinor>> GetFilteredMajorsAsync(MajorMinorFilter filter) {
      return base.Channel.GetFilteredMajorsAsync(filter);
    }

    public System.Collections.Generic.List<MajorMinor> GetMajors() {
      return base.Channel.GetMajors();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<MajorMinor>> GetMajorsAsync() {
      return base.Channel.GetMajorsAsync();
    }

    public System.Collections.Generic.List<MajorMinor> GetMajorsForTrack(Track track, string catalogCode) {
      return base.Channel.GetMajorsForTrack(track, catalogCode);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<MajorMinor>> GetMajorsForTrackAsync(Track track, string catalogCode) {
      return base.Channel.GetMajorsForTrackAsync(track, catalogCode);
    }

    public System.Collections.Generic.List<MajorMinor> GetTraditionalMajorsForCatalog(string catalogCode) {
      return base.Channel.GetTraditionalMajorsForCatalog(catalogCode);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<MajorMinor>> GetTraditionalMajorsForCatalogAsync(string catalogCode) {
      return base.Channel.GetTraditionalMajorsForCatalogAsync(catalogCode);
    }

    public MajorMinor GetMajor(string code) {
      return base.Channel.GetMajor(code);
    }

    public System.Threading.Tasks.Task<MajorMinor> GetMajorAsync(string code) {
      return base.Channel.GetMajorAsync(code);
    }

    public System.Collections.Generic.List<MajorMinor> GetFilteredMinors(MajorMinorFilter filter) {
      return base.Channel.GetFilteredMinors(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<MajorMinor>> GetFilteredMinorsAsync(MajorMinorFilter filter) {
      return base.Channel.GetFilteredMinorsAsync(filter);
    }

    public MajorRequirement GetMajorRequirement(string majorCode, string catalogCode) {
      return base.Channel.GetMajorRequirement(majorCode, catalogCode);
    }

    public System.Threading.Tasks.Task<MajorRequirement> GetMajorRequirementAsync(string majorCode, string catalogCode) {
      return base.Channel.GetMajorRequirementAsync(majorCode, catalogCode);
    }

    public System.Collections.Generic.List<MajorMinor> GetMinors() {
      return base.Channel.GetMinors();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<MajorMinor>> GetMinorsAsync() {
      return base.Channel.GetMinorsAsync();
    }

    public Section GetSection(string courseNumber, string sectionNumber, AcademicSession academicSession) {
      return base.Channel.GetSection(courseNumber, sectionNumber, academicSession);
    }

    public System.Threading.Tasks.Task<Section> GetSectionAsync(string courseNumber, string sectionNumber, AcademicSession academicSession) {
      return base.Channel.GetSectionAsync(courseNumber, sectionNumber, academicSession);
    }

    public System.Collections.Generic.List<Section> GetSectionsForInstructor(AcademicSession academicSession, string instructorINumber) {
      return base.Channel.GetSectionsForInstructor(academicSession, instructorINumber);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Section>> GetSectionsForInstructorAsync(AcademicSession academicSession, string instructorINumber) {
      return base.Channel.GetSectionsForInstructorAsync(academicSession, instructorINumber);
    }

    public System.Collections.Generic.List<Section> GetSectionsBySectionType(AcademicSession academicSession, SectionType sectionType) {
      return base.Channel.GetSectionsBySectionType(academicSession, sectionType);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Section>> GetSectionsBySectionTypeAsync(AcademicSession academicSession, SectionType sectionType) {
      return base.Channel.GetSectionsBySectionTypeAsync(academicSession, sectionType);
    }

    public System.Collections.Generic.List<Section> GetSectionsByDepartment(AcademicSession academicSession, Department department) {
      return base.Channel.GetSectionsByDepartment(academicSession, department);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Section>> GetSectionsByDepartmentAsync(AcademicSession academicSession, Department department) {
      return base.Channel.GetSectionsByDepartmentAsync(academicSession, department);
    }

    public System.Collections.Generic.List<Section> GetSectionsByDiscipline(AcademicSession academicSession, Discipline discipline) {
      return base.Channel.GetSectionsByDiscipline(academicSession, discipline);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Section>> GetSectionsByDisciplineAsync(AcademicSession academicSession, Discipline discipline) {
      return base.Channel.GetSectionsByDisciplineAsync(academicSession, discipline);
    }

    public System.Collections.Generic.List<Section> GetSectionsByOwner(AcademicSession academicSession, string ownerCode) {
      return base.Channel.GetSectionsByOwner(academicSession, ownerCode);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Section>> GetSectionsByOwnerAsync(AcademicSession academicSession, string ownerCode) {
      return base.Channel.GetSectionsByOwnerAsync(academicSession, ownerCode);
    }

    public System.Collections.Generic.List<Section> GetSectionsForCourse(AcademicSession academicSession, Course course) {
      return base.Channel.GetSectionsForCourse(academicSession, course);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Section>> GetSectionsForCourseAsync(AcademicSession academicSession, Course course) {
      return base.Channel.GetSectionsForCourseAsync(academicSession, course);
    }

    public System.Collections.Generic.List<Section> GetSectionsForRoom(AcademicSession academicSession, Room room) {
      return base.Channel.GetSectionsForRoom(academicSession, room);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Section>> GetSectionsForRoomAsync(AcademicSession academicSession, Room room) {
      return base.Channel.GetSectionsForRoomAsync(academicSession, room);
    }

    public bool HasPermissionForSection(Section section, string permissionINumber, SectionPermissionFilter permissionFilter) {
      return base.Channel.HasPermissionForSection(section, permissionINumber, permissionFilter);
    }

    public System.Threading.Tasks.Task<bool> HasPermissionForSectionAsync(Section section, string permissionINumber, SectionPermissionFilter permissionFilter) {
      return base.Channel.HasPermissionForSectionAsync(section, permissionINumber, permissionFilter);
    }

    public System.Collections.Generic.List<Section> GetFilteredSectionsWithPermissions(AcademicSession academicSession, string permissionINumber, SectionPermissionFilter permissionFilter, SectionFilter sectionFilter) {
      return base.Channel.GetFilteredSectionsWithPermissions(academicSession, permissionINumber, permissionFilter, sectionFilter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Section>> GetFilteredSectionsWithPermissionsAsync(AcademicSession academicSession, string permissionINumber, SectionPermissionFilter permissionFilter, SectionFilter sectionFilter) {
      return base.Channel.GetFilteredSectionsWithPermissionsAsync(academicSession, permissionINumber, permissionFilter, sectionFilter);
    }

    public System.Collections.Generic.List<Section> GetFilteredSections(AcademicSession academicSession, SectionFilter sectionFilter) {
      return base.Channel.GetFilteredSections(academicSession, sectionFilter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Section>> GetFilteredSectionsAsync(AcademicSession academicSession, SectionFilter sectionFilter) {
      return base.Channel.GetFilteredSectionsAsync(academicSession, sectionFilter);
    }

    public System.Collections.Generic.List<SectionRequirement> GetSectionRequirementOptions() {
      return base.Channel.GetSectionRequirementOptions();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<SectionRequirement>> GetSectionRequirementOptionsAsync() {
      return base.Channel.GetSectionRequirementOptionsAsync();
    }

    public AcademicSummary GetPersonAcademicSummaryBySessionAndYear(string iNumber, Session session, int year) {
      return base.Channel.GetPersonAcademicSummaryBySessionAndYear(iNumber, session, year);
    }

    public System.Threading.Tasks.Task<AcademicSummary> GetPersonAcademicSummaryBySessionAndYearAsync(string iNumber, Session session, int year) {
      return base.Channel.GetPersonAcademicSummaryBySessionAndYearAsync(iNumber, session, year);
    }

    public AcademicSummary GetPersonAcademicSummary(string iNumber) {
      return base.Channel.GetPersonAcademicSummary(iNumber);
    }

    public System.Threading.Tasks.Task<AcademicSummary> GetPersonAcademicSummaryAsync(string iNumber) {
      return base.Channel.GetPersonAcademicSummaryAsync(iNumber);
    }

    public System.Collections.Generic.List<AcademicSummary> GetPersonsAcademicSummaries(System.Collections.Generic.List<string> iNumbers) {
      return base.Channel.GetPersonsAcademicSummaries(iNumbers);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<AcademicSummary>> GetPersonsAcademicSummariesAsync(System.Collections.Generic.List<string> iNumbers) {
      return base.Channel.GetPersonsAcademicSummariesAsync(iNumbers);
    }

    public System.Collections.Generic.List<AcademicSummary> GetPersonsAcademicSummariesBySessionAndYear(System.Collections.Generic.List<string> iNumbers, Session session, int year) {
      return base.Channel.GetPersonsAcademicSummariesBySessionAndYear(iNumbers, session, year);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<AcademicSummary>> GetPersonsAcademicSummariesBySessionAndYearAsync(System.Collections.Generic.List<string> iNumbers, Session session, int year) {
      return base.Channel.GetPersonsAcademicSummariesBySessionAndYearAsync(iNumbers, session, year);
    }

    public AcademicStanding GetPersonAcademicStanding(string iNumber) {
      return base.Channel.GetPersonAcademicStanding(iNumber);
    }

    public System.Threading.Tasks.Task<AcademicStanding> GetPersonAcademicStandingAsync(string iNumber) {
      return base.Channel.GetPersonAcademicStandingAsync(iNumber);
    }

    public System.Nullable<Track> GetPersonTrackAssignment(string iNumber) {
      return base.Channel.GetPersonTrackAssignment(iNumber);
    }

    public System.Threading.Tasks.Task<System.Nullable<Track>> GetPersonTrackAssignmentAsync(string iNumber) {
      return base.Channel.GetPersonTrackAssignmentAsync(iNumber);
    }

    public System.Collections.Generic.List<PersonClass> GetPersonOnCampusClassesForTerm(string iNumber, AcademicSession academicSession) {
      return base.Channel.GetPersonOnCampusClassesForTerm(iNumber, academicSession);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetPersonOnCampusClassesForTermAsync(string iNumber, AcademicSession academicSession) {
      return base.Channel.GetPersonOnCampusClassesForTermAsync(iNumber, academicSession);
    }

    public System.Collections.Generic.List<PersonClass> GetPersonCurrentOnCampusClasses(string iNumber) {
      return base.Channel.GetPersonCurrentOnCampusClasses(iNumber);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetPersonCurrentOnCampusClassesAsync(string iNumber) {
      return base.Channel.GetPersonCurrentOnCampusClassesAsync(iNumber);
    }

    public System.Collections.Generic.List<PersonClass> GetPersonClassesForTerm(string iNumber, AcademicSession academicSession) {
      return base.Channel.GetPersonClassesForTerm(iNumber, academicSession);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetPersonClassesForTermAsync(string iNumber, AcademicSession academicSession) {
      return base.Channel.GetPersonClassesForTermAsync(iNumber, academicSession);
    }

    public System.Collections.Generic.List<PersonClass> GetPersonsClassesForTerm(int year, Session session) {
      return base.Channel.GetPersonsClassesForTerm(year, session);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetPersonsClassesForTermAsync(int year, Session session) {
      return base.Channel.GetPersonsClassesForTermAsync(year, session);
    }

    public System.Collections.Generic.List<PersonClass> GetPersonWaitlistedClassesForTerm(string iNumber, AcademicSession academicSession) {
      return base.Channel.GetPersonWaitlistedClassesForTerm(iNumber, academicSession);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetPersonWaitlistedClassesForTermAsync(string iNumber, AcademicSession academicSession) {
      return base.Channel.GetPersonWaitlistedClassesForTermAsync(iNumber, academicSession);
    }

    public System.Collections.Generic.List<PersonClass> GetPersonClassesForSection(string courseNumber, string sectionNumber, AcademicSession academicSession) {
      return base.Channel.GetPersonClassesForSection(courseNumber, sectionNumber, academicSession);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetPersonClassesForSectionAsync(string courseNumber, string sectionNumber, AcademicSession academicSession) {
      return base.Channel.GetPersonClassesForSectionAsync(courseNumber, sectionNumber, academicSession);
    }

    public System.Collections.Generic.List<PersonRegistration> GetEnrolledRegistrationsForSection(string courseNumber, string sectionNumber, AcademicSession academicSession) {
      return base.Channel.GetEnrolledRegistrationsForSection(courseNumber, sectionNumber, academicSession);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonRegistration>> GetEnrolledRegistrationsForSectionAsync(string courseNumber, string sectionNumber, AcademicSession academicSession) {
      return base.Channel.GetEnrolledRegistrationsForSectionAsync(courseNumber, sectionNumber, academicSession);
    }

    public System.Collections.Generic.List<PersonRegistration> GetPersonRegistrationsForTerm(string iNumber, AcademicSession academicSession) {
      return base.Channel.GetPersonRegistrationsForTerm(iNumber, academicSession);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonRegistration>> GetPersonRegistrationsForTermAsync(string iNumber, AcademicSession academicSession) {
      return base.Channel.GetPersonRegistrationsForTermAsync(iNumber, academicSession);
    }

    public System.Collections.Generic.List<PersonClass> GetPersonCurrentClasses(string iNumber) {
      return base.Channel.GetPersonCurrentClasses(iNumber);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetPersonCurrentClassesAsync(string iNumber) {
      return base.Channel.GetPersonCurrentClassesAsync(iNumber);
    }

    public int GetPersonClassCountForTerm(string iNumber, AcademicSession academicSession) {
      return base.Channel.GetPersonClassCountForTerm(iNumber, academicSession);
    }

    public System.Threading.Tasks.Task<int> GetPersonClassCountForTermAsync(string iNumber, AcademicSession academicSession) {
      return base.Channel.GetPersonClassCountForTermAsync(iNumber, academicSession);
    }

    public int GetPersonCurrentClassCount(string iNumber) {
      return base.Channel.GetPersonCurrentClassCount(iNumber);
    }

    public System.Threading.Tasks.Task<int> GetPersonCurrentClassCountAsync(string iNumber) {
      return base.Channel.GetPersonCurrentClassCountAsync(iNumber);
    }

    public System.Collections.Generic.List<PersonClass> GetPersonEnrolledClasses(string iNumber) {
      return base.Channel.GetPersonEnrolledClasses(iNumber);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetPersonEnrolledClassesAsync(string iNumber) {
      return base.Channel.GetPersonEnrolledClassesAsync(iNumber);
    }

    public int GetPersonEnrolledClassCount(string iNumber) {
      return base.Channel.GetPersonEnrolledClassCount(iNumber);
    }

    public System.Threading.Tasks.Task<int> GetPersonEnrolledClassCountAsync(string iNumber) {
      return base.Channel.GetPersonEnrolledClassCountAsync(iNumber);
    }

    public System.Collections.Generic.List<string> GetAdmittedPersons() {
      return base.Channel.GetAdmittedPersons();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<string>> GetAdmittedPersonsAsync() {
      return base.Channel.GetAdmittedPersonsAsync();
    }

    public System.Collections.Generic.List<string> GetPersonsEnrolledInSection(Section section) {
      return base.Channel.GetPersonsEnrolledInSection(section);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<string>> GetPersonsEnrolledInSectionAsync(Section section) {
      return base.Channel.GetPersonsEnrolledInSectionAsync(section);
    }

    public System.Collections.Generic.List<string> GetEnrolledPersons(AcademicSession academicSession) {
      return base.Channel.GetEnrolledPersons(academicSession);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<string>> GetEnrolledPersonsAsync(AcademicSession academicSession) {
      return base.Channel.GetEnrolledPersonsAsync(academicSession);
    }

    public System.Collections.Generic.List<string> GetFilteredStudents(StudentFilter studentFilter) {
      return base.Channel.GetFilteredStudents(studentFilter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<string>> GetFilteredStudentsAsync(StudentFilter studentFilter) {
      return base.Channel.GetFilteredStudentsAsync(studentFilter);
    }

    public System.Collections.Generic.List<string> GetStudents() {
      return base.Channel.GetStudents();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<string>> GetStudentsAsync() {
      return base.Channel.GetStudentsAsync();
    }

    public System.Collections.Generic.List<PersonHold> GetPersonHolds(string iNumber) {
      return base.Channel.GetPersonHolds(iNumber);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonHold>> GetPersonHoldsAsync(string iNumber) {
      return base.Channel.GetPersonHoldsAsync(iNumber);
    }

    public System.Collections.Generic.List<PersonHold> GetPersonCurrentAndFutureHolds(string iNumber) {
      return base.Channel.GetPersonCurrentAndFutureHolds(iNumber);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonHold>> GetPersonCurrentAndFutureHoldsAsync(string iNumber) {
      return base.Channel.GetPersonCurrentAndFutureHoldsAsync(iNumber);
    }

    public System.Collections.Generic.List<PersonHold> GetPersonsHolds(System.Collections.Generic.List<string> iNumbers, bool includeFutureHolds) {
      return base.Channel.GetPersonsHolds(iNumbers, includeFutureHolds);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonHold>> GetPersonsHoldsAsync(System.Collections.Generic.List<string> iNumbers, bool includeFutureHolds) {
      return base.Channel.GetPersonsHoldsAsync(iNumbers, includeFutureHolds);
    }

    public System.Collections.Generic.List<PersonHold> GetPersonHoldHistoryForOffice(string iNumber, string office, string code) {
      return base.Channel.GetPersonHoldHistoryForOffice(iNumber, office, code);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonHold>> GetPersonHoldHistoryForOfficeAsync(string iNumber, string office, string code) {
      return base.Channel.GetPersonHoldHistoryForOfficeAsync(iNumber, office, code);
    }

    public System.Collections.Generic.List<PersonHold> GetOfficeHolds(string office, string code) {
      return base.Channel.GetOfficeHolds(office, code);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonHold>> GetOfficeHoldsAsync(string office, string code) {
      return base.Channel.GetOfficeHoldsAsync(office, code);
    }

    public System.Collections.Generic.List<PersonHold> GetAllOfficeHoldsForAcademicSession(string officeCode, string holdCode, AcademicSession acSession) {
      return base.Channel.GetAllOfficeHoldsForAcademicSession(officeCode, holdCode, acSession);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonHold>> GetAllOfficeHoldsForAcademicSessionAsync(string officeCode, string holdCode, AcademicSession acSession) {
      return base.Channel.GetAllOfficeHoldsForAcademicSessionAsync(officeCode, holdCode, acSession);
    }

    public System.Collections.Generic.List<PersonHold> GetOfficeCurrentAndFutureHolds(string office, string code) {
      return base.Channel.GetOfficeCurrentAndFutureHolds(office, code);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<PersonHold>> GetOfficeCurrentAndFutureHoldsAsync(string office, string code) {
      return base.Channel.GetOfficeCurrentAndFutureHoldsAsync(office, code);
    }

    public System.Nullable<StudentRole> GetBaseStudentRole(string iNumber) {
      return base.Channel.GetBaseStudentRole(iNumber);
    }

    public System.Threading.Tasks.Task<System.Nullable<StudentRole>> GetBaseStudentRoleAsync(string iNumber) {
      return base.Channel.GetBaseStudentRoleAsync(iNumber);
    }

    public System.Collections.Generic.List<StudentRole> GetStudentRoles(string iNumber) {
      return base.Channel.GetStudentRoles(iNumber);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<StudentRole>> GetStudentRolesAsync(string iNumber) {
      return base.Channel.GetStudentRolesAsync(iNumber);
    }

    public System.Collections.Generic.List<StudentRolesInfo> GetStudentsRoles(System.Collections.Generic.List<string> iNumbers) {
      return base.Channel.GetStudentsRoles(iNumbers);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<StudentRolesInfo>> GetStudentsRolesAsync(System.Collections.Generic.List<string> iNumbers) {
      return base.Channel.GetStudentsRolesAsync(iNumbers);
    }

    public System.Collections.Generic.List<StudentRole> GetStudentRolesForAcademicSession(string iNumber, AcademicSession academicSession) {
      return base.Channel.GetStudentRolesForAcademicSession(iNumber, academicSession);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<StudentRole>> GetStudentRolesForAcademicSessionAsync(string iNumber, AcademicSession academicSession) {
      return base.Channel.GetStudentRolesForAcademicSessionAsync(iNumber, academicSession);
    }

    public int GetStudentPermanentExpectedTerm(string iNumber) {
      return base.Channel.GetStudentPermanentExpectedTerm(iNumber);
    }

    public System.Threading.Tasks.Task<int> GetStudentPermanentExpectedTermAsync(string iNumber) {
      return base.Channel.GetStudentPermanentExpectedTermAsync(iNumber);
    }

    public AcademicSession GetStudentPermanentExpectedAcademicSession(string iNumber) {
      return base.Channel.GetStudentPermanentExpectedAcademicSession(iNumber);
    }

    public System.Threading.Tasks.Task<AcademicSession> GetStudentPermanentExpectedAcademicSessionAsync(string iNumber) {
      return base.Channel.GetStudentPermanentExpectedAcademicSessionAsync(iNumber);
    }

    public System.Collections.Generic.List<AcademicSession> GetStudentAcademicSessionsAttended(string iNumber) {
      return base.Channel.GetStudentAcademicSessionsAttended(iNumber);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<AcademicSession>> GetStudentAcademicSessionsAttendedAsync(string iNumber) {
      return base.Channel.GetStudentAcademicSessionsAttendedAsync(iNumber);
    }

    public System.Collections.Generic.List<InstructorClassPermission> GetPersonInstructorClassPermissions(AcademicSession academicSession, string iNumber) {
      return base.Channel.GetPersonInstructorClassPermissions(academicSession, iNumber);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<InstructorClassPermission>> GetPersonInstructorClassPermissionsAsync(AcademicSession academicSession, string iNumber) {
      return base.Channel.GetPersonInstructorClassPermissionsAsync(academicSession, iNumber);
    }

    public FilteredDegreeAudits GetFilteredDegreeAudits(DegreeAuditFilter filter) {
      return base.Channel.GetFilteredDegreeAudits(filter);
    }

    public System.Threading.Tasks.Task<FilteredDegreeAudits> GetFilteredDegreeAuditsAsync(DegreeAuditFilter filter) {
      return base.Channel.GetFilteredDegreeAuditsAsync(filter);
    }

    public DegreeAudit GetStudentDegreeAudit(string iNumber) {
      return base.Channel.GetStudentDegreeAudit(iNumber);
    }

    public System.Threading.Tasks.Task<DegreeAudit> GetStudentDegreeAuditAsync(string iNumber) {
      return base.Channel.GetStudentDegreeAuditAsync(iNumber);
    }

    public DegreeAudit GetStudentDegreeAuditExcludeCourseInfo(string iNumber) {
      return base.Channel.GetStudentDegreeAuditExcludeCourseInfo(iNumber);
    }

    public System.Threading.Tasks.Task<DegreeAudit> GetStudentDegreeAuditExcludeCourseInfoAsync(string iNumber) {
      return base.Channel.GetStudentDegreeAuditExcludeCourseInfoAsync(iNumber);
    }

    public RegistrationEligibility GetStudentRegistrationEligibility(string iNumber, AcademicSession academicSession) {
      return base.Channel.GetStudentRegistrationEligibility(iNumber, academicSession);
    }

    public System.Threading.Tasks.Task<RegistrationEligibility> GetStudentRegistrationEligibilityAsync(string iNumber, AcademicSession academicSession) {
      return base.Channel.GetStudentRegistrationEligibilityAsync(iNumber, academicSession);
    }

    public RegistrationLimits GetStudentRegistrationLimits(string iNumber) {
      return base.Channel.GetStudentRegistrationLimits(iNumber);
    }

    public System.Threading.Tasks.Task<RegistrationLimits> GetStudentRegistrationLimitsAsync(string iNumber) {
      return base.Channel.GetStudentRegistrationLimitsAsync(iNumber);
    }

    public System.Collections.Generic.List<Degree> GetFilteredDegrees(DegreeFilter filter) {
      return base.Channel.GetFilteredDegrees(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Degree>> GetFilteredDegreesAsync(DegreeFilter filter) {
      return base.Channel.GetFilteredDegreesAsync(filter);
    }

    public System.Collections.Generic.List<Degree> GetStudentDegrees(string iNumber) {
      return base.Channel.GetStudentDegrees(iNumber);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Degree>> GetStudentDegreesAsync(string iNumber) {
      return base.Channel.GetStudentDegreesAsync(iNumber);
    }

    public string GetStudentBillingType(string iNumber) {
      return base.Channel.GetStudentBillingType(iNumber);
    }

    public System.Threading.Tasks.Task<string> GetStudentBillingTypeAsync(string iNumber) {
      return base.Channel.GetStudentBillingTypeAsync(iNumber);
    }

    public System.Collections.Generic.List<DateTime> GetNonTeachingDatesForAcademicSession(AcademicSession academicSession) {
      return base.Channel.GetNonTeachingDatesForAcademicSession(academicSession);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<DateTime>> GetNonTeachingDatesForAcademicSessionAsync(AcademicSession academicSession) {
      return base.Channel.GetNonTeachingDatesForAcademicSessionAsync(academicSession);
    }

    public AdvisingCenter GetAdvisingCenterForMajor(string majorCode) {
      return base.Channel.GetAdvisingCenterForMajor(majorCode);
    }

    public System.Threading.Tasks.Task<AdvisingCenter> GetAdvisingCenterForMajorAsync(string majorCode) {
      return base.Channel.GetAdvisingCenterForMajorAsync(majorCode);
    }

    public bool HasContactRecord(string iNumber, string resource) {
      return base.Channel.HasContactRecord(iNumber, resource);
    }

    public System.Threading.Tasks.Task<bool> HasContactRecordAsync(string iNumber, string resource) {
      return base.Channel.HasContactRecordAsync(iNumber, resource);
    }

    public System.Collections.Generic.List<Grade> GetValidGradesForSection(string courseNumber, string sectionNumber, AcademicSession academicSession) {
      return base.Channel.GetValidGradesForSection(courseNumber, sectionNumber, academicSession);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Grade>> GetValidGradesForSectionAsync(string courseNumber, string sectionNumber, AcademicSession academicSession) {
      return base.Channel.GetValidGradesForSectionAsync(courseNumber, sectionNumber, academicSession);
    }

    public System.Collections.Generic.List<CourseArea> GetCourseAreas() {
      return base.Channel.GetCourseAreas();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<CourseArea>> GetCourseAreasAsync() {
      return base.Channel.GetCourseAreasAsync();
    }

    public byte[] GetUnofficialTranscriptPDF(string iNumber) {
      return base.Channel.GetUnofficialTranscriptPDF(iNumber);
    }

    public System.Threading.Tasks.Task<byte[]> GetUnofficialTranscriptPDFAsync(string iNumber) {
      return base.Channel.GetUnofficialTranscriptPDFAsync(iNumber);
    }

    public System.Collections.Generic.List<Room> GetConflictingRooms(Section section, SectionMeeting meeting) {
      return base.Channel.GetConflictingRooms(section, meeting);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Room>> GetConflictingRoomsAsync(Section section, SectionMeeting meeting) {
      return base.Channel.GetConflictingRoomsAsync(section, meeting);
    }

    public Syllabus GetSyllabus(string courseNumber, string catalogCode) {
      return base.Channel.GetSyllabus(courseNumber, catalogCode);
    }

    public System.Threading.Tasks.Task<Syllabus> GetSyllabusAsync(string courseNumber, string catalogCode) {
      return base.Channel.GetSyllabusAsync(courseNumber, catalogCode);
    }

    public System.Collections.Generic.List<AcademicSubSession> GetSubSessionsForAcademicSession(AcademicSession academicSession) {
      return base.Channel.GetSubSessionsForAcademicSession(academicSession);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<AcademicSubSession>> GetSubSessionsForAcademicSessionAsync(AcademicSession academicSession) {
      return base.Channel.GetSubSessionsForAcademicSessionAsync(academicSession);
    }

    public System.Collections.Generic.List<string> GetFacultyWithNameLike(string name) {
      return base.Channel.GetFacultyWithNameLike(name);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<string>> GetFacultyWithNameLikeAsync(string name) {
      return base.Channel.GetFacultyWithNameLikeAsync(name);
    }

    public Course GetCourseByCourseNumber(string courseNumber, string catalogCode) {
      return base.Channel.GetCourseByCourseNumber(courseNumber, catalogCode);
    }

    public System.Threading.Tasks.Task<Course> GetCourseByCourseNumberAsync(string courseNumber, string catalogCode) {
      return base.Channel.GetCourseByCourseNumberAsync(courseNumber, catalogCode);
    }

    public System.Collections.Generic.List<Course> GetFilteredCourses(CourseFilter courseFilter) {
      return base.Channel.GetFilteredCourses(courseFilter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Course>> GetFilteredCoursesAsync(CourseFilter courseFilter) {
      return base.Channel.GetFilteredCoursesAsync(courseFilter);
    }

    public System.Collections.Generic.List<CourseSummary> GetFilteredCourseSummaries(CourseSummaryFilter courseSummaryFilter) {
      return base.Channel.GetFilteredCourseSummaries(courseSummaryFilter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<CourseSummary>> GetFilteredCourseSummariesAsync(CourseSummaryFilter courseSummaryFilter) {
      return base.Channel.GetFilteredCourseSummariesAsync(courseSummaryFilter);
    }

    public System.Collections.Generic.List<Course> GetCoursesByCatalog(string catalogCode) {
      return base.Channel.GetCoursesByCatalog(catalogCode);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Course>> GetCoursesByCatalogAsync(string catalogCode) {
      return base.Channel.GetCoursesByCatalogAsync(catalogCode);
    }

    public System.Collections.Generic.List<Course> GetCoursesByCatalogAndDepartment(string catalogCode, string departmentCode) {
      return base.Channel.GetCoursesByCatalogAndDepartment(catalogCode, departmentCode);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Course>> GetCoursesByCatalogAndDepartmentAsync(string catalogCode, string departmentCode) {
      return base.Channel.GetCoursesByCatalogAndDepartmentAsync(catalogCode, departmentCode);
    }

    public System.Collections.Generic.List<Course> GetCoursesByCatalogAndDiscipline(string catalogCode, string disciplineCode) {
      return base.Channel.GetCoursesByCatalogAndDiscipline(catalogCode, disciplineCode);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Course>> GetCoursesByCatalogAndDisciplineAsync(string catalogCode, string disciplineCode) {
      return base.Channel.GetCoursesByCatalogAndDisciplineAsync(catalogCode, disciplineCode);
    }

    public System.Collections.Generic.List<Course> GetCoursesByCatalogAndArea(string catalogCode, string areaCode) {
      return base.Channel.GetCoursesByCatalogAndArea(catalogCode, areaCode);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Course>> GetCoursesByCatalogAndAreaAsync(string catalogCode, string areaCode) {
      return base.Channel.GetCoursesByCatalogAndAreaAsync(catalogCode, areaCode);
    }

    public System.Collections.Generic.List<CourseRequisite> GetCourseRequisites(string courseNumber, string catalogCode) {
      return base.Channel.GetCourseRequisites(courseNumber, catalogCode);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<CourseRequisite>> GetCourseRequisitesAsync(string courseNumber, string catalogCode) {
      return base.Channel.GetCourseRequisitesAsync(courseNumber, catalogCode);
    }

    public System.Collections.Generic.List<CourseFee> GetSectionFeeOptions(Section section) {
      return base.Channel.GetSectionFeeOptions(section);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<CourseFee>> GetSectionFeeOptionsAsync(Section section) {
      return base.Channel.GetSectionFeeOptionsAsync(section);
    }

    public System.Collections.Generic.List<CourseFee> GetCourseFees(string courseNumber, string catalogCode) {
      return base.Channel.GetCourseFees(courseNumber, catalogCode);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<CourseFee>> GetCourseFeesAsync(string courseNumber, string catalogCode) {
      return base.Channel.GetCourseFeesAsync(courseNumber, catalogCode);
    }

    public System.Collections.Generic.List<Catalog> GetCatalogs() {
      return base.Channel.GetCatalogs();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Catalog>> GetCatalogsAsync() {
      return base.Channel.GetCatalogsAsync();
    }

    public System.Collections.Generic.List<AcademicSession> GetInstructorAcademicSessionsTaught(string iNumber) {
      return base.Channel.GetInstructorAcademicSessionsTaught(iNumber);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<AcademicSession>> GetInstructorAcademicSessionsTaughtAsync(string iNumber) {
      return base.Channel.GetInstructorAcademicSessionsTaughtAsync(iNumber);
    }

    public System.Collections.Generic.List<Building> GetBuildings() {
      return base.Channel.GetBuildings();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Building>> GetBuildingsAsync() {
      return base.Channel.GetBuildingsAsync();
    }

    public System.Collections.Generic.List<Room> GetRooms() {
      return base.Channel.GetRooms();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Room>> GetRoomsAsync() {
      return base.Channel.GetRoomsAsync();
    }

    public System.Collections.Generic.List<Room> GetRoomsForBuilding(string buildingCode) {
      return base.Channel.GetRoomsForBuilding(buildingCode);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Room>> GetRoomsForBuildingAsync(string buildingCode) {
      return base.Channel.GetRoomsForBuildingAsync(buildingCode);
    }

    public HighSchoolInformation GetPersonHighSchoolInformation(string iNumber) {
      return base.Channel.GetPersonHighSchoolInformation(iNumber);
    }

    public System.Threading.Tasks.Task<HighSchoolInformation> GetPersonHighSchoolInformationAsync(string iNumber) {
      return base.Channel.GetPersonHighSchoolInformationAsync(iNumber);
    }

    public System.Collections.Generic.List<HighSchoolInformation> GetPersonsHighSchoolInformation(System.Collections.Generic.List<string> iNumbers) {
      return base.Channel.GetPersonsHighSchoolInformation(iNumbers);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<HighSchoolInformation>> GetPersonsHighSchoolInformationAsync(System.Collections.Generic.List<string> iNumbers) {
      return base.Channel.GetPersonsHighSchoolInformationAsync(iNumbers);
    }

    public int GetWaitlistMaximumDefault() {
      return base.Channel.GetWaitlistMaximumDefault();
    }

    public System.Threading.Tasks.Task<int> GetWaitlistMaximumDefaultAsync() {
      return base.Channel.GetWaitlistMaximumDefaultAsync();
    }

    public System.Collections.Generic.List<GradeAudit> GetChangedGrades(System.Collections.Generic.List<string> iNumbers, System.DateTime since) {
      return base.Channel.GetChangedGrades(iNumbers, since);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<GradeAudit>> GetChangedGradesAsync(System.Collections.Generic.List<string> iNumbers, System.DateTime since) {
      return base.Channel.GetChangedGradesAsync(iNumbers, since);
    }

    public System.Collections.Generic.List<GradeAudit> GetFilteredGradeAudits(GradeAuditFilter filter) {
      return base.Channel.GetFilteredGradeAudits(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<GradeAudit>> GetFilteredGradeAuditsAsync(GradeAuditFilter filter) {
      return base.Channel.GetFilteredGradeAuditsAsync(filter);
    }

    public System.Collections.Generic.List<SectionInstructionHours> GetDefaultInstructionHours(string courseNumber, string catalogCode) {
      return base.Channel.GetDefaultInstructionHours(courseNumber, catalogCode);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<SectionInstructionHours>> GetDefaultInstructionHoursAsync(string courseNumber, string catalogCode) {
      return base.Channel.GetDefaultInstructionHoursAsync(courseNumber, catalogCode);
    }

    public Section InsertNewSection(Section section) {
      return base.Channel.InsertNewSection(section);
    }

    public System.Threading.Tasks.Task<Section> InsertNewSectionAsync(Section section) {
      return base.Channel.InsertNewSectionAsync(section);
    }

    public System.Collections.Generic.List<CourseHistory> GetCourseHistories(string courseNumber, int catalogYear) {
      return base.Channel.GetCourseHistories(courseNumber, catalogYear);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<CourseHistory>> GetCourseHistoriesAsync(string courseNumber, int catalogYear) {
      return base.Channel.GetCourseHistoriesAsync(courseNumber, catalogYear);
    }

    public PersonClass GetPersonClass(string classId) {
      return base.Channel.GetPersonClass(classId);
    }

    public System.Threading.Tasks.Task<PersonClass> GetPersonClassAsync(string classId) {
      return base.Channel.GetPersonClassAsync(classId);
    }

    public System.Collections.Generic.List<SchoolCourseEquivalency> GetSchoolCourseEquivalencies(string schoolId) {
      return base.Channel.GetSchoolCourseEquivalencies(schoolId);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<SchoolCourseEquivalency>> GetSchoolCourseEquivalenciesAsync(string schoolId) {
      return base.Channel.GetSchoolCourseEquivalenciesAsync(schoolId);
    }

    public System.Collections.Generic.List<School> GetFilteredSchools(SchoolFilter filter) {
      return base.Channel.GetFilteredSchools(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<School>> GetFilteredSchoolsAsync(SchoolFilter filter) {
      return base.Channel.GetFilteredSchoolsAsync(filter);
    }

    public System.Collections.Generic.List<SchoolCourseEquivalency> GetFilteredSchoolCourseEquivalencies(SchoolCourseEquivalencyFilter filter) {
      return base.Channel.GetFilteredSchoolCourseEquivalencies(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<SchoolCourseEquivalency>> GetFilteredSchoolCourseEquivalenciesAsync(SchoolCourseEquivalencyFilter filter) {
      return base.Channel.GetFilteredSchoolCourseEquivalenciesAsync(filter);
    }

    public System.Collections.Generic.List<Course> GetCourseEquivalencies(string courseNumber, string catalogCode) {
      return base.Channel.GetCourseEquivalencies(courseNumber, catalogCode);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Course>> GetCourseEquivalenciesAsync(string courseNumber, string catalogCode) {
      return base.Channel.GetCourseEquivalenciesAsync(courseNumber, catalogCode);
    }

    public System.Collections.Generic.List<DegreeAuditSubAudit> GetFilteredSubAudits(DegreeAuditSubAuditFilter filter) {
      return base.Channel.GetFilteredSubAudits(filter);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<DegreeAuditSubAudit>> GetFilteredSubAuditsAsync(DegreeAuditSubAuditFilter filter) {
      return base.Channel.GetFilteredSubAuditsAsync(filter);
    }

    public System.Collections.Generic.List<AcademicSession> GetStudentAuthorizedAcademicSessions(string iNumber) {
      return base.Channel.GetStudentAuthorizedAcademicSessions(iNumber);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<AcademicSession>> GetStudentAuthorizedAcademicSessionsAsync(string iNumber) {
      return base.Channel.GetStudentAuthorizedAcademicSessionsAsync(iNumber);
    }

    public bool IsFaculty(string iNumber) {
      return base.Channel.IsFaculty(iNumber);
    }

    public System.Threading.Tasks.Task<bool> IsFacultyAsync(string iNumber) {
      return base.Channel.IsFacultyAsync(iNumber);
    }

    public Enrollment GetEnrollment(string iNumber) {
      return base.Channel.GetEnrollment(iNumber);
    }

    public System.Threading.Tasks.Task<Enrollment> GetEnrollmentAsync(string iNumber) {
      return base.Channel.GetEnrollmentAsync(iNumber);
    }

    public Admission GetAdmission(string iNumber) {
      return base.Channel.GetAdmission(iNumber);
    }

    public System.Threading.Tasks.Task<Admission> GetAdmissionAsync(string iNumber) {
      return base.Channel.GetAdmissionAsync(iNumber);
    }

    public System.Collections.Generic.List<ExamScore> GetPersonExamScores(string iNumber) {
      return base.Channel.GetPersonExamScores(iNumber);
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<ExamScore>> GetPersonExamScoresAsync(string iNumber) {
      return base.Channel.GetPersonExamScoresAsync(iNumber);
    }

    public System.Collections.Generic.List<Exam> GetExams() {
      return base.Channel.GetExams();
    }

    public System.Threading.Tasks.Task<System.Collections.Generic.List<Exam>> GetExamsAsync() {
      return base.Channel.GetExamsAsync();
    }
  }
}
