using Pelvenor.CourseMaterialsPortal.Business.PersonService;
namespace Pelvenor.CourseMaterialsPortal.Business.RegistrationService {
    using System;
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(Namespace="http://www.pelvenor.edu/Registration/v6", ConfigurationName="RegistrationService.IRegistrationService")]
    public interface IRegistrationService {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetTrackAuthorization", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetTrackAuthorizationRespon" +
            "se")]
        TrackAuthorization GetTrackAuthorization(string iNumber, int year, string sessionCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetTrackAuthorization", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetTrackAuthorizationRespon" +
            "se")]
        System.Threading.Tasks.Task<TrackAuthorization> GetTrackAuthorizationAsync(string iNumber, int year, string sessionCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetTrackAuthorizations", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetTrackAuthorizationsResponse")]
        System.Collections.Generic.List<TrackAuthorization> GetTrackAuthorizations(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetTrackAuthorizations", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetTrackAuthorizationsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<TrackAuthorization>> GetTrackAuthorizationsAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidSubprograms", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidSubprogramsResponse")]
        System.Collections.Generic.List<Code> GetValidSubprograms();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidSubprograms", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidSubprogramsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidSubprogramsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidTracks", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidTracksResponse")]
        System.Collections.Generic.List<Code> GetValidTracks();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidTracks", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidTracksResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidTracksAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidSessions", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidSessionsResponse")]
        System.Collections.Generic.List<Code> GetValidSessions();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidSessions", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidSessionsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidSessionsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidSchoolClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidSchoolClassesRespo" +
            "nse")]
        System.Collections.Generic.List<Code> GetValidSchoolClasses();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidSchoolClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidSchoolClassesRespo" +
            "nse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidSchoolClassesAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidAcademicStatuses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidAcademicStatuse" +
            "sResponse")]
        System.Collections.Generic.List<Code> GetValidAcademicStatuses();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidAcademicStatuses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidAcademicStatuse" +
            "sResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidAcademicStatusesAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidMajors", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidMajorsResponse")]
        System.Collections.Generic.List<Code> GetValidMajors();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidMajors", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidMajorsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidMajorsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidMinors", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidMinorsResponse")]
        System.Collections.Generic.List<Code> GetValidMinors();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidMinors", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidMinorsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidMinorsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidCatalogs", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidCatalogsResponse")]
        System.Collections.Generic.List<Code> GetValidCatalogs();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidCatalogs", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidCatalogsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidCatalogsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidEntranceTypes", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidEntranceTypesRespon" +
            "se")]
        System.Collections.Generic.List<Code> GetValidEntranceTypes();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidEntranceTypes", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidEntranceTypesRespon" +
            "se")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidEntranceTypesAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidProgramEnrollmentSta" +
            "tuses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidProgramEnrollmentStatuses" +
            "Response")]
        System.Collections.Generic.List<Code> GetValidProgramEnrollmentStatuses();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidProgramEnrollmentSta" +
            "tuses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidProgramEnrollmentStatuses" +
            "Response")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidProgramEnrollmentStatusesAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidAdmissionEnrollmentSt" +
            "atuses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidAdmissionEnrollmentStatus" +
            "esResponse")]
        System.Collections.Generic.List<Code> GetValidAdmissionEnrollmentStatuses();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidAdmissionEnrollmentSt" +
            "atuses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidAdmissionEnrollmentStatus" +
            "esResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidAdmissionEnrollmentStatusesAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidAdmissionDecisions", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidAdmissionDecision" +
            "sResponse")]
        System.Collections.Generic.List<Code> GetValidAdmissionDecisions();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidAdmissionDecisions", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidAdmissionDecision" +
            "sResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidAdmissionDecisionsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidDegrees", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidDegreesResponse")]
        System.Collections.Generic.List<Code> GetValidDegrees();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidDegrees", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidDegreesResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidDegreesAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidBillingTypes", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidBillingTypesRespon" +
            "se")]
        System.Collections.Generic.List<Code> GetValidBillingTypes();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidBillingTypes", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidBillingTypesRespon" +
            "se")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidBillingTypesAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidCohorts", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidCohortsResponse")]
        System.Collections.Generic.List<Code> GetValidCohorts();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidCohorts", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidCohortsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Code>> GetValidCohortsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAModAcademicSession", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAModAcademicSessionResp" +
            "onse")]
        AModAcademicSession GetAModAcademicSession(int year, string sessionCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAModAcademicSession", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAModAcademicSessionResp" +
            "onse")]
        System.Threading.Tasks.Task<AModAcademicSession> GetAModAcademicSessionAsync(int year, string sessionCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmittedStudentsForTerm", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmittedStudentsForTermRe" +
            "sponse")]
        System.Collections.Generic.List<AdmittedStudent> GetAdmittedStudentsForTerm(int year, string sessionCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmittedStudentsForTerm", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmittedStudentsForTermRe" +
            "sponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<AdmittedStudent>> GetAdmittedStudentsForTermAsync(int year, string sessionCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmittedStudent", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmittedStudentResponse")]
        AdmittedStudent GetAdmittedStudent(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmittedStudent", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmittedStudentResponse")]
        System.Threading.Tasks.Task<AdmittedStudent> GetAdmittedStudentAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmissionTransferInformation", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmissionTransferInforma" +
            "tionResponse")]
        AdmissionTransferInformation GetAdmissionTransferInformation(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmissionTransferInformation", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmissionTransferInforma" +
            "tionResponse")]
        System.Threading.Tasks.Task<AdmissionTransferInformation> GetAdmissionTransferInformationAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetExamScoresByExamAndYear", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetExamScoresByExamAndYearRe" +
            "sponse")]
        System.Collections.Generic.List<ExamScore> GetExamScoresByExamAndYear(string examCode, int year);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetExamScoresByExamAndYear", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetExamScoresByExamAndYearRe" +
            "sponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<ExamScore>> GetExamScoresByExamAndYearAsync(string examCode, int year);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMostRecentlyChangedPerso" +
            "nClassesSince", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMostRecentlyChangedPersonClass" +
            "esSinceResponse")]
        PersonClassChangeSet GetMostRecentlyChangedPersonClassesSince(System.DateTime since);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMostRecentlyChangedPerso" +
            "nClassesSince", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMostRecentlyChangedPersonClass" +
            "esSinceResponse")]
        System.Threading.Tasks.Task<PersonClassChangeSet> GetMostRecentlyChangedPersonClassesSinceAsync(System.DateTime since);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonTransferAndComplete" +
            "dClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonTransferAndCompletedClasses" +
            "Response")]
        System.Collections.Generic.List<PersonClass> GetPersonTransferAndCompletedClasses(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonTransferAndComplete" +
            "dClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonTransferAndCompletedClasses" +
            "Response")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetPersonTransferAndCompletedClassesAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseAuthorization", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseAuthorizationRespons" +
            "e")]
        CourseAuthorization GetCourseAuthorization(string iNumber, string courseNumber, Catalog catalog, Session session, string sectionNumber, CourseAuthorizationConditionType condition);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseAuthorization", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseAuthorizationRespons" +
            "e")]
        System.Threading.Tasks.Task<CourseAuthorization> GetCourseAuthorizationAsync(string iNumber, string courseNumber, Catalog catalog, Session session, string sectionNumber, CourseAuthorizationConditionType condition);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetGraduationApplication", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetGraduationApplicationRespon" +
            "se")]
        System.Collections.Generic.List<GraduationApplication> GetGraduationApplication(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetGraduationApplication", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetGraduationApplicationRespon" +
            "se")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<GraduationApplication>> GetGraduationApplicationAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmittedPostBaccalaureat" +
            "eStudents", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmittedPostBaccalaureateStudent" +
            "sResponse")]
        System.Collections.Generic.List<string> GetAdmittedPostBaccalaureateStudents(PostBaccalaureateFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmittedPostBaccalaureat" +
            "eStudents", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmittedPostBaccalaureateStudent" +
            "sResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<string>> GetAdmittedPostBaccalaureateStudentsAsync(PostBaccalaureateFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidGradesForGradeType", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidGradesForGradeTypeR" +
            "esponse")]
        System.Collections.Generic.List<Grade> GetValidGradesForGradeType(string gradeType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidGradesForGradeType", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidGradesForGradeTypeR" +
            "esponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Grade>> GetValidGradesForGradeTypeAsync(string gradeType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetGradesForGradeType", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetGradesForGradeTypeRespons" +
            "e")]
        System.Collections.Generic.List<Grade> GetGradesForGradeType(string gradeType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetGradesForGradeType", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetGradesForGradeTypeRespons" +
            "e")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Grade>> GetGradesForGradeTypeAsync(string gradeType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetGradeTypes", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetGradeTypesResponse")]
        System.Collections.Generic.List<GradeType> GetGradeTypes();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetGradeTypes", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetGradeTypesResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<GradeType>> GetGradeTypesAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCatalog", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCatalogResponse")]
        Catalog GetCatalog(int year, Session session);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCatalog", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCatalogResponse")]
        System.Threading.Tasks.Task<Catalog> GetCatalogAsync(int year, Session session);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPathwayTranscript", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPathwayTranscriptRespons" +
            "e")]
        PathwayTranscript GetPathwayTranscript(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPathwayTranscript", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPathwayTranscriptRespons" +
            "e")]
        System.Threading.Tasks.Task<PathwayTranscript> GetPathwayTranscriptAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPathwayPersonClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPathwayPersonClassesRe" +
            "sponse")]
        System.Collections.Generic.List<PathwayPersonClass> GetPathwayPersonClasses(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPathwayPersonClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPathwayPersonClassesRe" +
            "sponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PathwayPersonClass>> GetPathwayPersonClassesAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPathwayProgramCompletio" +
            "n", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPathwayProgramCompletionRespons" +
            "e")]
        PathwayProgramCompletion GetPathwayProgramCompletion(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPathwayProgramCompletio" +
            "n", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPathwayProgramCompletionRespons" +
            "e")]
        System.Threading.Tasks.Task<PathwayProgramCompletion> GetPathwayProgramCompletionAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePathwayTranscript", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePathwayTranscriptRespons" +
            "e")]
        [System.ServiceModel.FaultContractAttribute(typeof(InvalidPathwayTranscriptDataFault), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePathwayTranscriptInvalidPath" +
            "wayTranscriptDataFaultFault", Name="InvalidPathwayTranscriptDataFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
        PathwayTranscriptUpdateResults UpdatePathwayTranscript(PathwayTranscriptUpdate transcriptUpdate);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePathwayTranscript", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePathwayTranscriptRespons" +
            "e")]
        System.Threading.Tasks.Task<PathwayTranscriptUpdateResults> UpdatePathwayTranscriptAsync(PathwayTranscriptUpdate transcriptUpdate);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredPersonRegistrations", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredPersonRegistrati" +
            "onsResponse")]
        System.Collections.Generic.List<PersonRegistration> GetFilteredPersonRegistrations(PersonRegistrationFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredPersonRegistrati" +
            "ons", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredPersonRegistrations" +
            "Response")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonRegistration>> GetFilteredPersonRegistrationsAsync(PersonRegistrationFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsTransferClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsTransferClass" +
            "esResponse")]
        System.Collections.Generic.List<PersonTransferClass> GetPersonsTransferClasses(PersonTransferClassFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsTransferClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsTransferClass" +
            "esResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonTransferClass>> GetPersonsTransferClassesAsync(PersonTransferClassFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonNonCatalogClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonNonCatalogClasse" +
            "sResponse")]
        System.Collections.Generic.List<PersonNonCatalogClass> GetPersonNonCatalogClasses(PersonNonCatalogClassFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonNonCatalogClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonNonCatalogClasse" +
            "sResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonNonCatalogClass>> GetPersonNonCatalogClassesAsync(PersonNonCatalogClassFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredPersonMajors", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredPersonMajorsResp" +
            "onse")]
        System.Collections.Generic.List<PersonMajor> GetFilteredPersonMajors(PersonMajorFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredPersonMajors", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredPersonMajorsResp" +
            "onse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonMajor>> GetFilteredPersonMajorsAsync(PersonMajorFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetLiteDegreeAuditCourses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetLiteDegreeAuditCourses" +
            "Response")]
        System.Collections.Generic.List<LiteDegreeAuditCourses> GetLiteDegreeAuditCourses(LiteDegreeAuditCoursesFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetLiteDegreeAuditCourses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetLiteDegreeAuditCourses" +
            "Response")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<LiteDegreeAuditCourses>> GetLiteDegreeAuditCoursesAsync(LiteDegreeAuditCoursesFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetChangedPersonRegistratio" +
            "ns", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetChangedPersonRegistrationsResp" +
            "onse")]
        System.Collections.Generic.List<PersonRegistration> GetChangedPersonRegistrations(System.DateTime start, System.DateTime end);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetChangedPersonRegistratio" +
            "ns", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetChangedPersonRegistrationsResp" +
            "onse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonRegistration>> GetChangedPersonRegistrationsAsync(System.DateTime start, System.DateTime end);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetOfficialWithdrawals", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetOfficialWithdrawalsRespons" +
            "e")]
        System.Collections.Generic.List<OfficialWithdrawal> GetOfficialWithdrawals(OfficialWithdrawalFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetOfficialWithdrawals", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetOfficialWithdrawalsRespons" +
            "e")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<OfficialWithdrawal>> GetOfficialWithdrawalsAsync(OfficialWithdrawalFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetUnofficialWithdrawals", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetUnofficialWithdrawalsResp" +
            "onse")]
        System.Collections.Generic.List<UnofficialWithdrawal> GetUnofficialWithdrawals(UnofficialWithdrawalFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetUnofficialWithdrawals", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetUnofficialWithdrawalsResp" +
            "onse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<UnofficialWithdrawal>> GetUnofficialWithdrawalsAsync(UnofficialWithdrawalFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCatalogMajorEmphasisSum" +
            "maries", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCatalogMajorEmphasisSummari" +
            "esResponse")]
        System.Collections.Generic.List<CatalogMajorEmphasisSummary> GetCatalogMajorEmphasisSummaries(CatalogMajorEmphasisSummaryFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCatalogMajorEmphasisSum" +
            "maries", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCatalogMajorEmphasisSummari" +
            "esResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<CatalogMajorEmphasisSummary>> GetCatalogMajorEmphasisSummariesAsync(CatalogMajorEmphasisSummaryFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetRegistrationTimes", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetRegistrationTimesRespons" +
            "e")]
        System.Collections.Generic.List<RegistrationTime> GetRegistrationTimes(RegistrationTimeFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetRegistrationTimes", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetRegistrationTimesRespons" +
            "e")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<RegistrationTime>> GetRegistrationTimesAsync(RegistrationTimeFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredClusters", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredClustersResponse")]
        System.Collections.Generic.List<Cluster> GetFilteredClusters(ClusterFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredClusters", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredClustersResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Cluster>> GetFilteredClustersAsync(ClusterFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredEmphases", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredEmphasesResponse")]
        System.Collections.Generic.List<Emphasis> GetFilteredEmphases(EmphasisFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredEmphases", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredEmphasesResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Emphasis>> GetFilteredEmphasesAsync(EmphasisFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAllCourseEquivalencies", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAllCourseEquivalenciesRespons" +
            "e")]
        System.Collections.Generic.List<CourseEquivalency> GetAllCourseEquivalencies();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAllCourseEquivalencies", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAllCourseEquivalenciesRespons" +
            "e")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<CourseEquivalency>> GetAllCourseEquivalenciesAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredPersonSubstitut" +
            "eCoures", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredPersonSubstituteCouresRespon" +
            "se")]
        System.Collections.Generic.List<PersonSubstituteCourse> GetFilteredPersonSubstituteCoures(PersonSubstituteCourseFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredPersonSubstitut" +
            "eCoures", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredPersonSubstituteCouresRespon" +
            "se")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonSubstituteCourse>> GetFilteredPersonSubstituteCouresAsync(PersonSubstituteCourseFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetExamCompositeConcordanc" +
            "e", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetExamCompositeConcordanceRespons" +
            "e")]
        [System.ServiceModel.FaultContractAttribute(typeof(InvalidConcordanceFault), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetExamCompositeConcordanceInval" +
            "idConcordanceFaultFault", Name="InvalidConcordanceFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
        string GetExamCompositeConcordance(ExamConcordanceFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetExamCompositeConcordanc" +
            "e", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetExamCompositeConcordanceRespons" +
            "e")]
        System.Threading.Tasks.Task<string> GetExamCompositeConcordanceAsync(ExamConcordanceFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredWaivedClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredWaivedClassesResp" +
            "onse")]
        System.Collections.Generic.List<PersonClass> GetFilteredWaivedClasses(WaivedClassesFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredWaivedClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredWaivedClassesResp" +
            "onse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetFilteredWaivedClassesAsync(WaivedClassesFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAuditDegrees", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAuditDegreesResponse")]
        System.Collections.Generic.List<AuditDegree> GetAuditDegrees(AuditFilterDegrees filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAuditDegrees", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAuditDegreesResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<AuditDegree>> GetAuditDegreesAsync(AuditFilterDegrees filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAuditPersonTransferClasses" +
            "", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAuditPersonTransferClassesRespo" +
            "nse")]
        System.Collections.Generic.List<AuditPersonTransferClass> GetAuditPersonTransferClasses(AuditFilterPersonTransferClasses filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAuditPersonTransferClasses" +
            "", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAuditPersonTransferClassesRespo" +
            "nse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<AuditPersonTransferClass>> GetAuditPersonTransferClassesAsync(AuditFilterPersonTransferClasses filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAuditPersonClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAuditPersonClassesResponse")]
        System.Collections.Generic.List<AuditPersonClass> GetAuditPersonClasses(AuditFilterPersonClasses filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAuditPersonClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAuditPersonClassesResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<AuditPersonClass>> GetAuditPersonClassesAsync(AuditFilterPersonClasses filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAuditPersonNonCatalogCla" +
            "sses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAuditPersonNonCatalogClasses" +
            "Response")]
        System.Collections.Generic.List<AuditPersonNonCatalogClass> GetAuditPersonNonCatalogClasses(AuditFilterPersonNonCatalogClasses filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAuditPersonNonCatalogCla" +
            "sses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAuditPersonNonCatalogClasses" +
            "Response")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<AuditPersonNonCatalogClass>> GetAuditPersonNonCatalogClassesAsync(AuditFilterPersonNonCatalogClasses filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetHeldFutureEnrollments", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetHeldFutureEnrollmentsRes" +
            "ponse")]
        System.Collections.Generic.List<HeldFutureEnrollment> GetHeldFutureEnrollments();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetHeldFutureEnrollments", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetHeldFutureEnrollmentsRes" +
            "ponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<HeldFutureEnrollment>> GetHeldFutureEnrollmentsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateStudentWaivedClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateStudentWaivedClassesRes" +
            "ponse")]
        void UpdateStudentWaivedClasses(string iNumber, System.Collections.Generic.List<PersonClass> waivedCourses);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateStudentWaivedClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateStudentWaivedClassesRes" +
            "ponse")]
        System.Threading.Tasks.Task UpdateStudentWaivedClassesAsync(string iNumber, System.Collections.Generic.List<PersonClass> waivedCourses);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredAdmissions", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredAdmissionsRespons" +
            "e")]
        System.Collections.Generic.List<Admission> GetFilteredAdmissions(AdmissionFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredAdmissions", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredAdmissionsRespons" +
            "e")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Admission>> GetFilteredAdmissionsAsync(AdmissionFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredEnrollments", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredEnrollmentsRespons" +
            "e")]
        System.Collections.Generic.List<Enrollment> GetFilteredEnrollments(EnrollmentFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredEnrollments", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredEnrollmentsRespons" +
            "e")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Enrollment>> GetFilteredEnrollmentsAsync(EnrollmentFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertSchoolCourseEquivalen" +
            "cy", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertSchoolCourseEquivalencyRespo" +
            "nse")]
        void InsertSchoolCourseEquivalency(SchoolCourseEquivalency equivalency);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertSchoolCourseEquivalen" +
            "cy", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertSchoolCourseEquivalencyRespo" +
            "nse")]
        System.Threading.Tasks.Task InsertSchoolCourseEquivalencyAsync(SchoolCourseEquivalency equivalency);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateStudentDegree", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateStudentDegreeRespon" +
            "se")]
        void UpdateStudentDegree(Degree degree);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateStudentDegree", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateStudentDegreeRespon" +
            "se")]
        System.Threading.Tasks.Task UpdateStudentDegreeAsync(Degree degree);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertStudentDegree", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertStudentDegreeResponse")]
        string InsertStudentDegree(Degree degree);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertStudentDegree", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertStudentDegreeResponse")]
        System.Threading.Tasks.Task<string> InsertStudentDegreeAsync(Degree degree);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeleteStudentDegree", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeleteStudentDegreeResponse")]
        void DeleteStudentDegree(string degreeRecordId);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeleteStudentDegree", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeleteStudentDegreeResponse")]
        System.Threading.Tasks.Task DeleteStudentDegreeAsync(string degreeRecordId);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertStudentPreTransferWor" +
            "k", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertStudentPreTransferWorkRespons" +
            "e")]
        string InsertStudentPreTransferWork(PersonTransferClass transferClass, Course pelvenorCourse, string transferFromSchoolId, bool processTransfer);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertStudentPreTransferWor" +
            "k", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertStudentPreTransferWorkRespons" +
            "e")]
        System.Threading.Tasks.Task<string> InsertStudentPreTransferWorkAsync(PersonTransferClass transferClass, Course pelvenorCourse, string transferFromSchoolId, bool processTransfer);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateStudentPreTransferWo" +
            "rk", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateStudentPreTransferWorkRespon" +
            "se")]
        void UpdateStudentPreTransferWork(PersonTransferClass transferClass, Course pelvenorCourse, string transferFromSchoolId, bool processTransfer);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateStudentPreTransferWo" +
            "rk", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateStudentPreTransferWorkRespon" +
            "se")]
        System.Threading.Tasks.Task UpdateStudentPreTransferWorkAsync(PersonTransferClass transferClass, Course pelvenorCourse, string transferFromSchoolId, bool processTransfer);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/VoidStudentPreTransferWork" +
            "", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/VoidStudentPreTransferWorkResponse" +
            "")]
        void VoidStudentPreTransferWork(string preTransferWorkId);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/VoidStudentPreTransferWork" +
            "", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/VoidStudentPreTransferWorkResponse" +
            "")]
        System.Threading.Tasks.Task VoidStudentPreTransferWorkAsync(string preTransferWorkId);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertContactRecord", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertContactRecordResponse" +
            "")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertContactRecordNotSuppor" +
            "tedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        void InsertContactRecord(Contact contact);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertContactRecord", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertContactRecordResponse" +
            "")]
        System.Threading.Tasks.Task InsertContactRecordAsync(Contact contact);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertPersonHold", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertPersonHoldResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertPersonHoldNotSupported" +
            "ExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        PersonHold InsertPersonHold(PersonHold personHold);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertPersonHold", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertPersonHoldResponse")]
        System.Threading.Tasks.Task<PersonHold> InsertPersonHoldAsync(PersonHold personHold);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeletePersonHold", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeletePersonHoldResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeletePersonHoldNotSupportedE" +
            "xceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        void DeletePersonHold(PersonHold personHold);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeletePersonHold", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeletePersonHoldResponse")]
        System.Threading.Tasks.Task DeletePersonHoldAsync(PersonHold personHold);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateSyllabus", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateSyllabusRespon" +
            "se")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateSyllabusNotSupported" +
            "ExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        void UpdateSyllabus(Syllabus syl);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateSyllabus", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateSyllabusRespon" +
            "se")]
        System.Threading.Tasks.Task UpdateSyllabusAsync(Syllabus syl);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePersonHeberJGrantStatus", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePersonHeberJGrantStatusR" +
            "esponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePersonHeberJGrantStatus" +
            "NotSupportedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        void UpdatePersonHeberJGrantStatus(string iNumber, string status);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePersonHeberJGrantStatus", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePersonHeberJGrantStatusR" +
            "esponse")]
        System.Threading.Tasks.Task UpdatePersonHeberJGrantStatusAsync(string iNumber, string status);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateSection", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateSectionResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(SectionUpdatePreventedFault), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateSectionSectionUpdat" +
            "ePreventedFaultFault", Name="SectionUpdatePreventedFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
        [System.ServiceModel.FaultContractAttribute(typeof(SectionConflictFault), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateSectionSectionConflictFaultFa" +
            "ult", Name="SectionConflictFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateSectionNotSupportedExc" +
            "eptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        Section UpdateSection(Section section, bool ignoreFacultyConflict);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateSection", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateSectionResponse")]
        System.Threading.Tasks.Task<Section> UpdateSectionAsync(Section section, bool ignoreFacultyConflict);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/CreateNewSection", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/CreateNewSectionResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(NoInstructionHoursFault), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/CreateNewSectionNoInstructionHo" +
            "ursFaultFault", Name="NoInstructionHoursFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/CreateNewSectionNotSupporte" +
            "dExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        Section CreateNewSection(Section section);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/CreateNewSection", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/CreateNewSectionResponse")]
        System.Threading.Tasks.Task<Section> CreateNewSectionAsync(Section section);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/ProcessRegistrationClearan" +
            "ce", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/ProcessRegistration" +
            "ClearanceResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/ProcessRegistrationCleara" +
            "nceNotSupportedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        bool ProcessRegistrationClearance(string iNumber, System.Collections.Generic.List<string> majorCodes, int year, Session session);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/ProcessRegistrationClearan" +
            "ce", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/ProcessRegistration" +
            "ClearanceResponse")]
        System.Threading.Tasks.Task<bool> ProcessRegistrationClearanceAsync(string iNumber, System.Collections.Generic.List<string> majorCodes, int year, Session session);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePersonHighSchoolInfo" +
            "rmation", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePersonHighSchoolInformatio" +
            "nResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(SenderExceptionFault), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePersonHighSchoolInformatio" +
            "nSenderExceptionFaultFault", Name="SenderExceptionFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
        [System.ServiceModel.FaultContractAttribute(typeof(UpdateHighSchoolFault), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePersonHighSchoolInformatio" +
            "nUpdateHighSchoolFaultFault", Name="UpdateHighSchoolFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
        [System.ServiceModel.FaultContractAttribute(typeof(UpdatePersonHighSchoolInformationFault), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePersonHighSchoolInformatio" +
            "nUpdatePersonHighSchoolInformationFaultFault", Name="UpdatePersonHighSchoolInformationFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePersonHighSchoolInformatio" +
            "nNotSupportedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        void UpdatePersonHighSchoolInformation(HighSchoolInformation highSchoolInformation, string modifiedBy);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePersonHighSchoolInfo" +
            "rmation", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePersonHighSchoolInformatio" +
            "nResponse")]
        System.Threading.Tasks.Task UpdatePersonHighSchoolInformationAsync(HighSchoolInformation highSchoolInformation, string modifiedBy);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateTemporaryGradesForP" +
            "ersonClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateTemporaryGradesForPerso" +
            "nClassesResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateTemporaryGradesForP" +
            "ersonClassesNotSupportedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        System.Collections.Generic.List<UpdateGradesResponse> UpdateTemporaryGradesForPersonClasses(System.Collections.Generic.List<PersonClass> personClasses, string submitterInumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateTemporaryGradesForP" +
            "ersonClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateTemporaryGradesForPerso" +
            "nClassesResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<UpdateGradesResponse>> UpdateTemporaryGradesForPersonClassesAsync(System.Collections.Generic.List<PersonClass> personClasses, string submitterInumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/AddStudentClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/AddStudentClassesResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/AddStudentClassesNotSuppor" +
            "tedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        AddStudentClassesResponse AddStudentClasses(string iNumber, System.Collections.Generic.List<PersonClass> classes);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/AddStudentClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/AddStudentClassesResponse")]
        System.Threading.Tasks.Task<AddStudentClassesResponse> AddStudentClassesAsync(string iNumber, System.Collections.Generic.List<PersonClass> classes);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/AddStudentToClassWaitlist", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/AddStudentToClassWaitlistRe" +
            "sponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/AddStudentToClassWaitlistNotS" +
            "upportedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        AddStudentClassesResponse AddStudentToClassWaitlist(string iNumber, PersonClass personClass);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/AddStudentToClassWaitlist", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/AddStudentToClassWaitlistRe" +
            "sponse")]
        System.Threading.Tasks.Task<AddStudentClassesResponse> AddStudentToClassWaitlistAsync(string iNumber, PersonClass personClass);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DropStudentClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DropStudentClassesResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DropStudentClassesNotSuppor" +
            "tedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        DropStudentClassesResponse DropStudentClasses(string iNumber, System.Collections.Generic.List<PersonClass> classes);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DropStudentClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DropStudentClassesResponse")]
        System.Threading.Tasks.Task<DropStudentClassesResponse> DropStudentClassesAsync(string iNumber, System.Collections.Generic.List<PersonClass> classes);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DropStudentClassesAsProxy" +
            "", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DropStudentClassesAsProxyResponse" +
            "")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DropStudentClassesAsProxyNot" +
            "SupportedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        DropStudentClassesResponse DropStudentClassesAsProxy(string iNumber, System.Collections.Generic.List<PersonClass> classes, string proxyINumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DropStudentClassesAsProxy" +
            "", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DropStudentClassesAsProxyResponse" +
            "")]
        System.Threading.Tasks.Task<DropStudentClassesResponse> DropStudentClassesAsProxyAsync(string iNumber, System.Collections.Generic.List<PersonClass> classes, string proxyINumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/ProcessChangeInFinalGrade", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/ProcessChangeInFinalGradeRes" +
            "ponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(ChangeInFinalGradeSubmitFault), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/ProcessChangeInFinalGradeChang" +
            "eInFinalGradeSubmitFaultFault", Name="ChangeInFinalGradeSubmitFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/ProcessChangeInFinalGradeNotS" +
            "upportedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        UpdateGradesResponse ProcessChangeInFinalGrade(PersonClass personClass, string submitterInumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/ProcessChangeInFinalGrade", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/ProcessChangeInFinalGradeRes" +
            "ponse")]
        System.Threading.Tasks.Task<UpdateGradesResponse> ProcessChangeInFinalGradeAsync(PersonClass personClass, string submitterInumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertPersonExamScore", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertPersonExamScoreRespon" +
            "se")]
        [System.ServiceModel.FaultContractAttribute(typeof(SenderExceptionFault), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertPersonExamScoreSenderExcep" +
            "tionFaultFault", Name="SenderExceptionFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertPersonExamScoreNotSupp" +
            "ortedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        string InsertPersonExamScore(ExamScore personExamScore);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertPersonExamScore", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertPersonExamScoreRespon" +
            "se")]
        System.Threading.Tasks.Task<string> InsertPersonExamScoreAsync(ExamScore personExamScore);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePersonExamScore", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePersonExamScoreRespons" +
            "e")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePersonExamScoreNotSuppor" +
            "tedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        [System.ServiceModel.FaultContractAttribute(typeof(SenderExceptionFault), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePersonExamScoreSenderExcepti" +
            "onFaultFault", Name="SenderExceptionFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
        void UpdatePersonExamScore(ExamScore personExamScore);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePersonExamScore", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePersonExamScoreRespons" +
            "e")]
        System.Threading.Tasks.Task UpdatePersonExamScoreAsync(ExamScore personExamScore);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeletePersonExamScore", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeletePersonExamScoreRespons" +
            "e")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeletePersonExamScoreNotSuppo" +
            "rtedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        void DeletePersonExamScore(ExamScore personExamScore);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeletePersonExamScore", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeletePersonExamScoreRespons" +
            "e")]
        System.Threading.Tasks.Task DeletePersonExamScoreAsync(ExamScore personExamScore);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertCountry", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertCountryResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertCountryNotSupportedEx" +
            "ceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        void InsertCountry(string countryCode, string name, string shortName, string isoCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertCountry", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertCountryResponse")]
        System.Threading.Tasks.Task InsertCountryAsync(string countryCode, string name, string shortName, string isoCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertTrackAuthorization", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertTrackAuthorizationRespo" +
            "nse")]
        [System.ServiceModel.FaultContractAttribute(typeof(SenderExceptionFault), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertTrackAuthorizationSenderE" +
            "xceptionFaultFault", Name="SenderExceptionFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertTrackAuthorizationNotS" +
            "upportedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        void InsertTrackAuthorization(string iNumber, int year, string sessionCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertTrackAuthorization", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertTrackAuthorizationRespo" +
            "nse")]
        System.Threading.Tasks.Task InsertTrackAuthorizationAsync(string iNumber, int year, string sessionCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeleteTrackAuthorization", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeleteTrackAuthorizationResp" +
            "onse")]
        [System.ServiceModel.FaultContractAttribute(typeof(SenderExceptionFault), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeleteTrackAuthorizationSenderExc" +
            "eptionFaultFault", Name="SenderExceptionFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeleteTrackAuthorizationNotSupp" +
            "ortedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        void DeleteTrackAuthorization(string iNumber, int year, string sessionCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeleteTrackAuthorization", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeleteTrackAuthorizationResp" +
            "onse")]
        System.Threading.Tasks.Task DeleteTrackAuthorizationAsync(string iNumber, int year, string sessionCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertDeferment", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertDefermentResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(SenderExceptionFault), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertDefermentSenderExceptionFa" +
            "ultFault", Name="SenderExceptionFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertDefermentNotSuppor" +
            "tedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        void InsertDeferment(string iNumber, int year, string sessionCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertDeferment", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertDefermentResponse")]
        System.Threading.Tasks.Task InsertDefermentAsync(string iNumber, int year, string sessionCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeleteDeferment", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeleteDefermentResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeleteDefermentNotSupporte" +
            "dExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        void DeleteDeferment(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeleteDeferment", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/DeleteDefermentResponse")]
        System.Threading.Tasks.Task DeleteDefermentAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePlannedEnrollment", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePlannedEnrollmentRes" +
            "ponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(SenderExceptionFault), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePlannedEnrollmentSenderEx" +
            "ceptionFaultFault", Name="SenderExceptionFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePlannedEnrollmentNotS" +
            "upportedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        void UpdatePlannedEnrollment(string iNumber, int year, string sessionCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePlannedEnrollment", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdatePlannedEnrollmentRes" +
            "ponse")]
        System.Threading.Tasks.Task UpdatePlannedEnrollmentAsync(string iNumber, int year, string sessionCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateEnrollment", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateEnrollmentResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(SenderExceptionFault), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateEnrollmentSenderExceptionFault" +
            "Fault", Name="SenderExceptionFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateEnrollmentNotSuppor" +
            "tedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        void UpdateEnrollment(Enrollment enrollment);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateEnrollment", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateEnrollmentResponse")]
        System.Threading.Tasks.Task UpdateEnrollmentAsync(Enrollment enrollment);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateAdmission", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateAdmissionResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(SenderExceptionFault), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateAdmissionSenderExceptionFa" +
            "ultFault", Name="SenderExceptionFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateAdmissionNotSuppor" +
            "tedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        void UpdateAdmission(Admission admission);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateAdmission", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateAdmissionResponse")]
        System.Threading.Tasks.Task UpdateAdmissionAsync(Admission admission);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/ReAdmitDeferredMissiona" +
            "ries", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/ReAdmitDeferredMissionari" +
            "esResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/ReAdmitDeferredMissiona" +
            "riesNotSupportedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        BatchResult ReAdmitDeferredMissionaries(string sessionCode, int sessionYear);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/ReAdmitDeferredMissiona" +
            "ries", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/ReAdmitDeferredMissionari" +
            "esResponse")]
        System.Threading.Tasks.Task<BatchResult> ReAdmitDeferredMissionariesAsync(string sessionCode, int sessionYear);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/ProcessNoResponse", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/ProcessNoResponseRe" +
            "sponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/ProcessNoResponseNotSuppo" +
            "rtedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        BatchResult ProcessNoResponse(string sessionCode, int sessionYear, string subprogramCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/ProcessNoResponse", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/ProcessNoResponseRe" +
            "sponse")]
        System.Threading.Tasks.Task<BatchResult> ProcessNoResponseAsync(string sessionCode, int sessionYear, string subprogramCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateAdmissionTransferIn" +
            "formation", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateAdmissionTransferInformationRe" +
            "sponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateAdmissionTransferIn" +
            "formationNotSupportedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        void UpdateAdmissionTransferInformation(AdmissionTransferInformation info);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateAdmissionTransferIn" +
            "formation", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateAdmissionTransferInformationRe" +
            "sponse")]
        System.Threading.Tasks.Task UpdateAdmissionTransferInformationAsync(AdmissionTransferInformation info);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateStudentAcademicInfo" +
            "", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateStudentAcademicInfoRespons" +
            "e")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateStudentAcademicInfoN" +
            "otSupportedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        void UpdateStudentAcademicInfo(UpdateStudentAcademicInfo info);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateStudentAcademicInfo" +
            "", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/UpdateStudentAcademicInfoRespons" +
            "e")]
        System.Threading.Tasks.Task UpdateStudentAcademicInfoAsync(UpdateStudentAcademicInfo info);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertCourseAuthorizatio" +
            "n", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertCourseAuthorizationRespon" +
            "se")]
        [System.ServiceModel.FaultContractAttribute(typeof(System.NotSupportedException), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertCourseAuthorizatio" +
            "nNotSupportedExceptionFault", Name="NotSupportedException", Namespace="http://schemas.datacontract.org/2004/07/System")]
        void InsertCourseAuthorization(CourseAuthorization courseAuthorization);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertCourseAuthorizatio" +
            "n", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertCourseAuthorizationRespon" +
            "se")]
        System.Threading.Tasks.Task InsertCourseAuthorizationAsync(CourseAuthorization courseAuthorization);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/Ping", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/PingResponse")]
        bool Ping();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/Ping", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/PingResponse")]
        System.Threading.Tasks.Task<bool> PingAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidHolds", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidHoldsRespon" +
            "se")]
        System.Collections.Generic.List<Hold> GetValidHolds();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidHolds", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidHoldsRespon" +
            "se")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Hold>> GetValidHoldsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAcademicSession", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAcademicSessionResponse")]
        AcademicSession GetAcademicSession(int year, Session session);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAcademicSession", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAcademicSessionResponse")]
        System.Threading.Tasks.Task<AcademicSession> GetAcademicSessionAsync(int year, Session session);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetNextAcademicSessionFromDat" +
            "e", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetNextAcademicSessionFromDateRes" +
            "ponse")]
        AcademicSession GetNextAcademicSessionFromDate(System.DateTime date);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetNextAcademicSessionFromDat" +
            "e", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetNextAcademicSessionFromDateRes" +
            "ponse")]
        System.Threading.Tasks.Task<AcademicSession> GetNextAcademicSessionFromDateAsync(System.DateTime date);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPreviousAcademicSession" +
            "FromDate", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPreviousAcademicSessionFromD" +
            "ateResponse")]
        AcademicSession GetPreviousAcademicSessionFromDate(System.DateTime date);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPreviousAcademicSession" +
            "FromDate", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPreviousAcademicSessionFromD" +
            "ateResponse")]
        System.Threading.Tasks.Task<AcademicSession> GetPreviousAcademicSessionFromDateAsync(System.DateTime date);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCurrentAcademicSession", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCurrentAcademicSessionRe" +
            "sponse")]
        AcademicSession GetCurrentAcademicSession();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCurrentAcademicSession", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCurrentAcademicSessionRe" +
            "sponse")]
        System.Threading.Tasks.Task<AcademicSession> GetCurrentAcademicSessionAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCurrentOrPreviousAcade" +
            "micSession", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCurrentOrPreviousA" +
            "cademicSessionResponse")]
        AcademicSession GetCurrentOrPreviousAcademicSession();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCurrentOrPreviousAcade" +
            "micSession", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCurrentOrPreviousA" +
            "cademicSessionResponse")]
        System.Threading.Tasks.Task<AcademicSession> GetCurrentOrPreviousAcademicSessionAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCurrentOrNextAcademicSe" +
            "ssion", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCurrentOrNextAcademicSess" +
            "ionResponse")]
        AcademicSession GetCurrentOrNextAcademicSession();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCurrentOrNextAcademicSe" +
            "ssion", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCurrentOrNextAcademicSess" +
            "ionResponse")]
        System.Threading.Tasks.Task<AcademicSession> GetCurrentOrNextAcademicSessionAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAcademicSessionFromDate" +
            "", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAcademicSessionFromDateRespo" +
            "nse")]
        AcademicSession GetAcademicSessionFromDate(System.DateTime date);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAcademicSessionFromDate" +
            "", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAcademicSessionFromDateRespo" +
            "nse")]
        System.Threading.Tasks.Task<AcademicSession> GetAcademicSessionFromDateAsync(System.DateTime date);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAcademicSessions", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAcademicSessionsResponse")]
        System.Collections.Generic.List<AcademicSession> GetAcademicSessions();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAcademicSessions", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAcademicSessionsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<AcademicSession>> GetAcademicSessionsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAcademicSubSessions", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAcademicSubSessionsResponse" +
            "")]
        System.Collections.Generic.List<AcademicSubSession> GetAcademicSubSessions();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAcademicSubSessions", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAcademicSubSessionsResponse" +
            "")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<AcademicSubSession>> GetAcademicSubSessionsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetDepartments", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetDepartmentsResponse")]
        System.Collections.Generic.List<Department> GetDepartments();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetDepartments", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetDepartmentsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Department>> GetDepartmentsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetDepartment", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetDepartmentResponse")]
        Department GetDepartment(string departmentCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetDepartment", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetDepartmentResponse")]
        System.Threading.Tasks.Task<Department> GetDepartmentAsync(string departmentCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetDisciplines", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetDisciplinesResponse")]
        System.Collections.Generic.List<Discipline> GetDisciplines();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetDisciplines", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetDisciplinesResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Discipline>> GetDisciplinesAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetEmphasesForMajor", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetEmphasesForMajorResponse")]
        System.Collections.Generic.List<Emphasis> GetEmphasesForMajor(string majorCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetEmphasesForMajor", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetEmphasesForMajorResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Emphasis>> GetEmphasesForMajorAsync(string majorCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetEmphasesForMajorAndCatalog", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetEmphasesForMajorAndCatalogResponse" +
            "")]
        System.Collections.Generic.List<Emphasis> GetEmphasesForMajorAndCatalog(string majorCode, string catalogCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetEmphasesForMajorAndCatalog", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetEmphasesForMajorAndCatalogResponse" +
            "")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Emphasis>> GetEmphasesForMajorAndCatalogAsync(string majorCode, string catalogCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredMajors", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredMajorsResponse")]
        System.Collections.Generic.List<MajorMinor> GetFilteredMajors(MajorMinorFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredMajors", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredMajorsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<MajorMinor>> GetFilteredMajorsAsync(MajorMinorFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMajors", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMajorsResponse")]
        System.Collections.Generic.List<MajorMinor> GetMajors();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMajors", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMajorsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<MajorMinor>> GetMajorsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMajorsForTrack", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMajorsForTrackResponse")]
        System.Collections.Generic.List<MajorMinor> GetMajorsForTrack(Track track, string catalogCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMajorsForTrack", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMajorsForTrackResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<MajorMinor>> GetMajorsForTrackAsync(Track track, string catalogCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetTraditionalMajorsForCatalog" +
            "", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetTraditionalMajorsForCatalogRe" +
            "sponse")]
        System.Collections.Generic.List<MajorMinor> GetTraditionalMajorsForCatalog(string catalogCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetTraditionalMajorsForCatalog" +
            "", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetTraditionalMajorsForCatalogRe" +
            "sponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<MajorMinor>> GetTraditionalMajorsForCatalogAsync(string catalogCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMajor", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMajorResponse")]
        MajorMinor GetMajor(string code);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMajor", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMajorResponse")]
        System.Threading.Tasks.Task<MajorMinor> GetMajorAsync(string code);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredMinors", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredMinorsResponse")]
        System.Collections.Generic.List<MajorMinor> GetFilteredMinors(MajorMinorFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredMinors", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredMinorsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<MajorMinor>> GetFilteredMinorsAsync(MajorMinorFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMajorRequirement", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMajorRequirementResponse")]
        MajorRequirement GetMajorRequirement(string majorCode, string catalogCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMajorRequirement", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMajorRequirementResponse")]
        System.Threading.Tasks.Task<MajorRequirement> GetMajorRequirementAsync(string majorCode, string catalogCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMinors", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMinorsResponse")]
        System.Collections.Generic.List<MajorMinor> GetMinors();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMinors", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetMinorsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<MajorMinor>> GetMinorsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSection", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionResponse")]
        Section GetSection(string courseNumber, string sectionNumber, AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSection", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionResponse")]
        System.Threading.Tasks.Task<Section> GetSectionAsync(string courseNumber, string sectionNumber, AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsForInstructor", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsForInstructorResponse" +
            "")]
        System.Collections.Generic.List<Section> GetSectionsForInstructor(AcademicSession academicSession, string instructorINumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsForInstructor", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsForInstructorResponse" +
            "")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Section>> GetSectionsForInstructorAsync(AcademicSession academicSession, string instructorINumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsBySectionType", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsBySectionTypeRespo" +
            "nse")]
        System.Collections.Generic.List<Section> GetSectionsBySectionType(AcademicSession academicSession, SectionType sectionType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsBySectionType", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsBySectionTypeRespo" +
            "nse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Section>> GetSectionsBySectionTypeAsync(AcademicSession academicSession, SectionType sectionType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsByDepartment", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsByDepartmentResponse" +
            "")]
        System.Collections.Generic.List<Section> GetSectionsByDepartment(AcademicSession academicSession, Department department);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsByDepartment", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsByDepartmentResponse" +
            "")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Section>> GetSectionsByDepartmentAsync(AcademicSession academicSession, Department department);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsByDiscipline", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsByDisciplineResponse" +
            "")]
        System.Collections.Generic.List<Section> GetSectionsByDiscipline(AcademicSession academicSession, Discipline discipline);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsByDiscipline", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsByDisciplineResponse" +
            "")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Section>> GetSectionsByDisciplineAsync(AcademicSession academicSession, Discipline discipline);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsByOwner", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsByOwnerResponse")]
        System.Collections.Generic.List<Section> GetSectionsByOwner(AcademicSession academicSession, string ownerCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsByOwner", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsByOwnerResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Section>> GetSectionsByOwnerAsync(AcademicSession academicSession, string ownerCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsForCourse", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsForCourseResponse" +
            "")]
        System.Collections.Generic.List<Section> GetSectionsForCourse(AcademicSession academicSession, Course course);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsForCourse", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsForCourseResponse" +
            "")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Section>> GetSectionsForCourseAsync(AcademicSession academicSession, Course course);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsForRoom", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsForRoomResponse")]
        System.Collections.Generic.List<Section> GetSectionsForRoom(AcademicSession academicSession, Room room);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsForRoom", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionsForRoomResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Section>> GetSectionsForRoomAsync(AcademicSession academicSession, Room room);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/HasPermissionForSection", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/HasPermissionForSectionResponse" +
            "")]
        bool HasPermissionForSection(Section section, string permissionINumber, SectionPermissionFilter permissionFilter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/HasPermissionForSection", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/HasPermissionForSectionResponse" +
            "")]
        System.Threading.Tasks.Task<bool> HasPermissionForSectionAsync(Section section, string permissionINumber, SectionPermissionFilter permissionFilter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredSectionsWithPer" +
            "missions", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredSectionsWithP" +
            "ermissionsResponse")]
        System.Collections.Generic.List<Section> GetFilteredSectionsWithPermissions(AcademicSession academicSession, string permissionINumber, SectionPermissionFilter permissionFilter, SectionFilter sectionFilter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredSectionsWithPer" +
            "missions", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredSectionsWithP" +
            "ermissionsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Section>> GetFilteredSectionsWithPermissionsAsync(AcademicSession academicSession, string permissionINumber, SectionPermissionFilter permissionFilter, SectionFilter sectionFilter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredSections", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredSectionsResponse")]
        System.Collections.Generic.List<Section> GetFilteredSections(AcademicSession academicSession, SectionFilter sectionFilter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredSections", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredSectionsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Section>> GetFilteredSectionsAsync(AcademicSession academicSession, SectionFilter sectionFilter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionRequirementOption" +
            "s", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionRequirementOptionsRespo" +
            "nse")]
        System.Collections.Generic.List<SectionRequirement> GetSectionRequirementOptions();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionRequirementOption" +
            "s", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionRequirementOptionsRespo" +
            "nse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<SectionRequirement>> GetSectionRequirementOptionsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonAcademicSummaryBy" +
            "SessionAndYear", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonAcademicSummaryByS" +
            "essionAndYearResponse")]
        AcademicSummary GetPersonAcademicSummaryBySessionAndYear(string iNumber, Session session, int year);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonAcademicSummaryBy" +
            "SessionAndYear", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonAcademicSummaryByS" +
            "essionAndYearResponse")]
        System.Threading.Tasks.Task<AcademicSummary> GetPersonAcademicSummaryBySessionAndYearAsync(string iNumber, Session session, int year);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonAcademicSummary", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonAcademicSummaryResp" +
            "onse")]
        AcademicSummary GetPersonAcademicSummary(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonAcademicSummary", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonAcademicSummaryResp" +
            "onse")]
        System.Threading.Tasks.Task<AcademicSummary> GetPersonAcademicSummaryAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsAcademicSummari" +
            "es", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsAcademicSummaries" +
            "Response")]
        System.Collections.Generic.List<AcademicSummary> GetPersonsAcademicSummaries(System.Collections.Generic.List<string> iNumbers);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsAcademicSummari" +
            "es", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsAcademicSummaries" +
            "Response")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<AcademicSummary>> GetPersonsAcademicSummariesAsync(System.Collections.Generic.List<string> iNumbers);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsAcademicSummari" +
            "esBySessionAndYear", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsAcademicSummari" +
            "esBySessionAndYearResponse")]
        System.Collections.Generic.List<AcademicSummary> GetPersonsAcademicSummariesBySessionAndYear(System.Collections.Generic.List<string> iNumbers, Session session, int year);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsAcademicSummari" +
            "esBySessionAndYear", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsAcademicSummari" +
            "esBySessionAndYearResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<AcademicSummary>> GetPersonsAcademicSummariesBySessionAndYearAsync(System.Collections.Generic.List<string> iNumbers, Session session, int year);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonAcademicStanding" +
            "", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonAcademicStandingRespon" +
            "se")]
        AcademicStanding GetPersonAcademicStanding(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonAcademicStanding" +
            "", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonAcademicStandingRespon" +
            "se")]
        System.Threading.Tasks.Task<AcademicStanding> GetPersonAcademicStandingAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonTrackAssignment", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonTrackAssignmentRe" +
            "sponse")]
        System.Nullable<Track> GetPersonTrackAssignment(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonTrackAssignment", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonTrackAssignmentRe" +
            "sponse")]
        System.Threading.Tasks.Task<System.Nullable<Track>> GetPersonTrackAssignmentAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonOnCampusClassesFor" +
            "Term", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonOnCampusClassesFo" +
            "rTermResponse")]
        System.Collections.Generic.List<PersonClass> GetPersonOnCampusClassesForTerm(string iNumber, AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonOnCampusClassesFor" +
            "Term", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonOnCampusClassesFo" +
            "rTermResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetPersonOnCampusClassesForTermAsync(string iNumber, AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonCurrentOnCampusCla" +
            "sses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonCurrentOnCampusClasses" +
            "Response")]
        System.Collections.Generic.List<PersonClass> GetPersonCurrentOnCampusClasses(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonCurrentOnCampusCla" +
            "sses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonCurrentOnCampusClasses" +
            "Response")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetPersonCurrentOnCampusClassesAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonClassesForTerm", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonClassesForTermRe" +
            "sponse")]
        System.Collections.Generic.List<PersonClass> GetPersonClassesForTerm(string iNumber, AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonClassesForTerm", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonClassesForTermRe" +
            "sponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetPersonClassesForTermAsync(string iNumber, AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsClassesForTerm", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsClassesForTermResp" +
            "onse")]
        System.Collections.Generic.List<PersonClass> GetPersonsClassesForTerm(int year, Session session);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsClassesForTerm", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsClassesForTermResp" +
            "onse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetPersonsClassesForTermAsync(int year, Session session);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonWaitlistedClasses" +
            "ForTerm", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonWaitlisted" +
            "ClassesForTermResponse")]
        System.Collections.Generic.List<PersonClass> GetPersonWaitlistedClassesForTerm(string iNumber, AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonWaitlistedClasses" +
            "ForTerm", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonWaitlisted" +
            "ClassesForTermResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetPersonWaitlistedClassesForTermAsync(string iNumber, AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonClassesForSection", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonClassesForSectio" +
            "nResponse")]
        System.Collections.Generic.List<PersonClass> GetPersonClassesForSection(string courseNumber, string sectionNumber, AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonClassesForSection", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonClassesForSectio" +
            "nResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetPersonClassesForSectionAsync(string courseNumber, string sectionNumber, AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetEnrolledRegistrationsFor" +
            "Section", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetEnrolledRegistration" +
            "sForSectionResponse")]
        System.Collections.Generic.List<PersonRegistration> GetEnrolledRegistrationsForSection(string courseNumber, string sectionNumber, AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetEnrolledRegistrationsFor" +
            "Section", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetEnrolledRegistration" +
            "sForSectionResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonRegistration>> GetEnrolledRegistrationsForSectionAsync(string courseNumber, string sectionNumber, AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonRegistrationsForTer" +
            "m", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonRegistrationsForT" +
            "ermResponse")]
        System.Collections.Generic.List<PersonRegistration> GetPersonRegistrationsForTerm(string iNumber, AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonRegistrationsForTer" +
            "m", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonRegistrationsForT" +
            "ermResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonRegistration>> GetPersonRegistrationsForTermAsync(string iNumber, AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonCurrentClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonCurrentClasses" +
            "Response")]
        System.Collections.Generic.List<PersonClass> GetPersonCurrentClasses(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonCurrentClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonCurrentClasses" +
            "Response")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetPersonCurrentClassesAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonClassCountForTer" +
            "m", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonClassCountForTe" +
            "rmResponse")]
        int GetPersonClassCountForTerm(string iNumber, AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonClassCountForTer" +
            "m", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonClassCountForTe" +
            "rmResponse")]
        System.Threading.Tasks.Task<int> GetPersonClassCountForTermAsync(string iNumber, AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonCurrentClassCoun" +
            "t", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonCurrentClassCount" +
            "Response")]
        int GetPersonCurrentClassCount(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonCurrentClassCoun" +
            "t", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonCurrentClassCount" +
            "Response")]
        System.Threading.Tasks.Task<int> GetPersonCurrentClassCountAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonEnrolledClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonEnrolledClasse" +
            "sResponse")]
        System.Collections.Generic.List<PersonClass> GetPersonEnrolledClasses(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonEnrolledClasses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonEnrolledClasse" +
            "sResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonClass>> GetPersonEnrolledClassesAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonEnrolledClassCoun" +
            "t", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonEnrolledClassCount" +
            "Response")]
        int GetPersonEnrolledClassCount(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonEnrolledClassCoun" +
            "t", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonEnrolledClassCount" +
            "Response")]
        System.Threading.Tasks.Task<int> GetPersonEnrolledClassCountAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmittedPersons", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmittedPersonsResp" +
            "onse")]
        System.Collections.Generic.List<string> GetAdmittedPersons();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmittedPersons", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmittedPersonsResp" +
            "onse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<string>> GetAdmittedPersonsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsEnrolledInSecti" +
            "on", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsEnrolledInSectionR" +
            "esponse")]
        System.Collections.Generic.List<string> GetPersonsEnrolledInSection(Section section);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsEnrolledInSecti" +
            "on", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsEnrolledInSectionR" +
            "esponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<string>> GetPersonsEnrolledInSectionAsync(Section section);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetEnrolledPersons", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetEnrolledPersonsRe" +
            "sponse")]
        System.Collections.Generic.List<string> GetEnrolledPersons(AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetEnrolledPersons", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetEnrolledPersonsRe" +
            "sponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<string>> GetEnrolledPersonsAsync(AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredStudents", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredStudentsResponse" +
            "")]
        System.Collections.Generic.List<string> GetFilteredStudents(StudentFilter studentFilter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredStudents", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredStudentsResponse" +
            "")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<string>> GetFilteredStudentsAsync(StudentFilter studentFilter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudents", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentsResponse")]
        System.Collections.Generic.List<string> GetStudents();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudents", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<string>> GetStudentsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonHolds", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonHoldsResponse" +
            "")]
        System.Collections.Generic.List<PersonHold> GetPersonHolds(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonHolds", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonHoldsResponse" +
            "")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonHold>> GetPersonHoldsAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonCurrentAndFutureHo" +
            "lds", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonCurrentAndFutureHolds" +
            "Response")]
        System.Collections.Generic.List<PersonHold> GetPersonCurrentAndFutureHolds(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonCurrentAndFutureHo" +
            "lds", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonCurrentAndFutureHolds" +
            "Response")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonHold>> GetPersonCurrentAndFutureHoldsAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsHolds", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsHoldsResponse" +
            "")]
        System.Collections.Generic.List<PersonHold> GetPersonsHolds(System.Collections.Generic.List<string> iNumbers, bool includeFutureHolds);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsHolds", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsHoldsResponse" +
            "")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonHold>> GetPersonsHoldsAsync(System.Collections.Generic.List<string> iNumbers, bool includeFutureHolds);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonHoldHistoryForOf" +
            "fice", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonHoldHistoryForOff" +
            "iceResponse")]
        System.Collections.Generic.List<PersonHold> GetPersonHoldHistoryForOffice(string iNumber, string office, string code);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonHoldHistoryForOf" +
            "fice", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonHoldHistoryForOff" +
            "iceResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonHold>> GetPersonHoldHistoryForOfficeAsync(string iNumber, string office, string code);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetOfficeHolds", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetOfficeHoldsResponse")]
        System.Collections.Generic.List<PersonHold> GetOfficeHolds(string office, string code);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetOfficeHolds", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetOfficeHoldsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonHold>> GetOfficeHoldsAsync(string office, string code);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAllOfficeHoldsForAcadem" +
            "icSession", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAllOfficeHoldsForAcademi" +
            "cSessionResponse")]
        System.Collections.Generic.List<PersonHold> GetAllOfficeHoldsForAcademicSession(string officeCode, string holdCode, AcademicSession acSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAllOfficeHoldsForAcadem" +
            "icSession", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAllOfficeHoldsForAcademi" +
            "cSessionResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonHold>> GetAllOfficeHoldsForAcademicSessionAsync(string officeCode, string holdCode, AcademicSession acSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetOfficeCurrentAndFutureHo" +
            "lds", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetOfficeCurrentAndFutureHolds" +
            "Response")]
        System.Collections.Generic.List<PersonHold> GetOfficeCurrentAndFutureHolds(string office, string code);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetOfficeCurrentAndFutureHo" +
            "lds", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetOfficeCurrentAndFutureHolds" +
            "Response")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PersonHold>> GetOfficeCurrentAndFutureHoldsAsync(string office, string code);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetBaseStudentRole", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetBaseStudentRoleRespon" +
            "se")]
        System.Nullable<StudentRole> GetBaseStudentRole(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetBaseStudentRole", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetBaseStudentRoleRespon" +
            "se")]
        System.Threading.Tasks.Task<System.Nullable<StudentRole>> GetBaseStudentRoleAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentRoles", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentRolesResponse")]
        System.Collections.Generic.List<StudentRole> GetStudentRoles(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentRoles", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentRolesResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<StudentRole>> GetStudentRolesAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentsRoles", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentsRolesResponse")]
        System.Collections.Generic.List<StudentRolesInfo> GetStudentsRoles(System.Collections.Generic.List<string> iNumbers);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentsRoles", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentsRolesResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<StudentRolesInfo>> GetStudentsRolesAsync(System.Collections.Generic.List<string> iNumbers);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentRolesForAcademi" +
            "cSession", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentRolesForAcademicS" +
            "essionResponse")]
        System.Collections.Generic.List<StudentRole> GetStudentRolesForAcademicSession(string iNumber, AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentRolesForAcademi" +
            "cSession", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentRolesForAcademicS" +
            "essionResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<StudentRole>> GetStudentRolesForAcademicSessionAsync(string iNumber, AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentPermanentExpected" +
            "Term", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentPermanentExpect" +
            "edTermResponse")]
        int GetStudentPermanentExpectedTerm(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentPermanentExpected" +
            "Term", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentPermanentExpect" +
            "edTermResponse")]
        System.Threading.Tasks.Task<int> GetStudentPermanentExpectedTermAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentPermanentExpected" +
            "AcademicSession", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentPermanentExpect" +
            "edAcademicSessionResponse")]
        AcademicSession GetStudentPermanentExpectedAcademicSession(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentPermanentExpected" +
            "AcademicSession", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentPermanentExpect" +
            "edAcademicSessionResponse")]
        System.Threading.Tasks.Task<AcademicSession> GetStudentPermanentExpectedAcademicSessionAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentAcademicSession" +
            "sAttended", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentAcademicSessions" +
            "AttendedResponse")]
        System.Collections.Generic.List<AcademicSession> GetStudentAcademicSessionsAttended(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentAcademicSession" +
            "sAttended", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentAcademicSessions" +
            "AttendedResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<AcademicSession>> GetStudentAcademicSessionsAttendedAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonInstructorClas" +
            "sPermissions", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonInstructorCla" +
            "ssPermissionsResponse")]
        System.Collections.Generic.List<InstructorClassPermission> GetPersonInstructorClassPermissions(AcademicSession academicSession, string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonInstructorClas" +
            "sPermissions", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonInstructorCla" +
            "ssPermissionsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<InstructorClassPermission>> GetPersonInstructorClassPermissionsAsync(AcademicSession academicSession, string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredDegreeAudits", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredDegreeAuditsResp" +
            "onse")]
        FilteredDegreeAudits GetFilteredDegreeAudits(DegreeAuditFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredDegreeAudits", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredDegreeAuditsResp" +
            "onse")]
        System.Threading.Tasks.Task<FilteredDegreeAudits> GetFilteredDegreeAuditsAsync(DegreeAuditFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentDegreeAudit", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentDegreeAuditRespons" +
            "e")]
        DegreeAudit GetStudentDegreeAudit(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentDegreeAudit", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentDegreeAuditRespons" +
            "e")]
        System.Threading.Tasks.Task<DegreeAudit> GetStudentDegreeAuditAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentDegreeAuditEx" +
            "cludeCourseInfo", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentDegreeAuditExcludeCourse" +
            "InfoResponse")]
        DegreeAudit GetStudentDegreeAuditExcludeCourseInfo(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentDegreeAuditEx" +
            "cludeCourseInfo", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentDegreeAuditExcludeCourse" +
            "InfoResponse")]
        System.Threading.Tasks.Task<DegreeAudit> GetStudentDegreeAuditExcludeCourseInfoAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentRegistrationEli" +
            "gibility", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentRegistrationEligi" +
            "bilityResponse")]
        RegistrationEligibility GetStudentRegistrationEligibility(string iNumber, AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentRegistrationEli" +
            "gibility", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentRegistrationEligi" +
            "bilityResponse")]
        System.Threading.Tasks.Task<RegistrationEligibility> GetStudentRegistrationEligibilityAsync(string iNumber, AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentRegistrationLim" +
            "its", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentRegistrationLimits" +
            "Response")]
        RegistrationLimits GetStudentRegistrationLimits(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentRegistrationLim" +
            "its", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentRegistrationLimits" +
            "Response")]
        System.Threading.Tasks.Task<RegistrationLimits> GetStudentRegistrationLimitsAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredDegrees", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredDegreesResponse" +
            "")]
        System.Collections.Generic.List<Degree> GetFilteredDegrees(DegreeFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredDegrees", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredDegreesResponse" +
            "")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Degree>> GetFilteredDegreesAsync(DegreeFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentDegrees", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentDegreesResponse")]
        System.Collections.Generic.List<Degree> GetStudentDegrees(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentDegrees", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentDegreesResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Degree>> GetStudentDegreesAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentBillingType", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentBillingTypeR" +
            "esponse")]
        string GetStudentBillingType(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentBillingType", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentBillingTypeR" +
            "esponse")]
        System.Threading.Tasks.Task<string> GetStudentBillingTypeAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetNonTeachingDatesForAca" +
            "demicSession", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetNonTeachingDates" +
            "ForAcademicSessionResponse")]
        System.Collections.Generic.List<System.DateTime> GetNonTeachingDatesForAcademicSession(AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetNonTeachingDatesForAca" +
            "demicSession", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetNonTeachingDates" +
            "ForAcademicSessionResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<System.DateTime>> GetNonTeachingDatesForAcademicSessionAsync(AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdvisingCenterForMajor", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdvisingCenterForMajorRe" +
            "sponse")]
        AdvisingCenter GetAdvisingCenterForMajor(string majorCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdvisingCenterForMajor", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdvisingCenterForMajorRe" +
            "sponse")]
        System.Threading.Tasks.Task<AdvisingCenter> GetAdvisingCenterForMajorAsync(string majorCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/HasContactRecord", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/HasContactRecordResponse" +
            "")]
        bool HasContactRecord(string iNumber, string resource);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/HasContactRecord", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/HasContactRecordResponse" +
            "")]
        System.Threading.Tasks.Task<bool> HasContactRecordAsync(string iNumber, string resource);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidGradesForSection", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidGradesForSectionRes" +
            "ponse")]
        System.Collections.Generic.List<Grade> GetValidGradesForSection(string courseNumber, string sectionNumber, AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidGradesForSection", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetValidGradesForSectionRes" +
            "ponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Grade>> GetValidGradesForSectionAsync(string courseNumber, string sectionNumber, AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseAreas", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseAreasResponse")]
        System.Collections.Generic.List<CourseArea> GetCourseAreas();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseAreas", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseAreasResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<CourseArea>> GetCourseAreasAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetUnofficialTranscriptPDF", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetUnofficialTranscript" +
            "PDFResponse")]
        byte[] GetUnofficialTranscriptPDF(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetUnofficialTranscript" +
            "PDF", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetUnofficialTranscript" +
            "PDFResponse")]
        System.Threading.Tasks.Task<byte[]> GetUnofficialTranscriptPDFAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetConflictingRooms", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetConflictingRoomsResponse" +
            "")]
        System.Collections.Generic.List<Room> GetConflictingRooms(Section section, SectionMeeting meeting);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetConflictingRooms", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetConflictingRoomsResponse" +
            "")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Room>> GetConflictingRoomsAsync(Section section, SectionMeeting meeting);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSyllabus", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSyllabusResponse")]
        Syllabus GetSyllabus(string courseNumber, string catalogCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSyllabus", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSyllabusResponse")]
        System.Threading.Tasks.Task<Syllabus> GetSyllabusAsync(string courseNumber, string catalogCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSubSessionsForAcademic" +
            "Session", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSubSessionsForAcade" +
            "micSessionResponse")]
        System.Collections.Generic.List<AcademicSubSession> GetSubSessionsForAcademicSession(AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSubSessionsForAcademic" +
            "Session", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSubSessionsForAcade" +
            "micSessionResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<AcademicSubSession>> GetSubSessionsForAcademicSessionAsync(AcademicSession academicSession);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/IsFaculty", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/IsFacultyResponse")]
        bool IsFaculty(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/IsFaculty", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/IsFacultyResponse")]
        System.Threading.Tasks.Task<bool> IsFacultyAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFacultyWithNameLike", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFacultyWithNameLikeRes" +
            "ponse")]
        System.Collections.Generic.List<string> GetFacultyWithNameLike(string name);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFacultyWithNameLike", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFacultyWithNameLikeRes" +
            "ponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<string>> GetFacultyWithNameLikeAsync(string name);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseByCourseNumber", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseByCourseNumberRespo" +
            "nse")]
        Course GetCourseByCourseNumber(string courseNumber, string catalogCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseByCourseNumber", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseByCourseNumberRespo" +
            "nse")]
        System.Threading.Tasks.Task<Course> GetCourseByCourseNumberAsync(string courseNumber, string catalogCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredCourses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredCoursesResponse")]
        System.Collections.Generic.List<Course> GetFilteredCourses(CourseFilter courseFilter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredCourses", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredCoursesResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Course>> GetFilteredCoursesAsync(CourseFilter courseFilter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredCourseSummari" +
            "es", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredCourseSummaries" +
            "Response")]
        System.Collections.Generic.List<CourseSummary> GetFilteredCourseSummaries(CourseSummaryFilter courseSummaryFilter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredCourseSummari" +
            "es", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredCourseSummaries" +
            "Response")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<CourseSummary>> GetFilteredCourseSummariesAsync(CourseSummaryFilter courseSummaryFilter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCoursesByCatalog", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCoursesByCatalogRes" +
            "ponse")]
        System.Collections.Generic.List<Course> GetCoursesByCatalog(string catalogCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCoursesByCatalog", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCoursesByCatalogRes" +
            "ponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Course>> GetCoursesByCatalogAsync(string catalogCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCoursesByCatalogAndDep" +
            "artment", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCoursesByCatalogAndD" +
            "epartmentResponse")]
        System.Collections.Generic.List<Course> GetCoursesByCatalogAndDepartment(string catalogCode, string departmentCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCoursesByCatalogAndDep" +
            "artment", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCoursesByCatalogAndD" +
            "epartmentResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Course>> GetCoursesByCatalogAndDepartmentAsync(string catalogCode, string departmentCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCoursesByCatalogAndDis" +
            "cipline", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCoursesByCatalogAndDi" +
            "sciplineResponse")]
        System.Collections.Generic.List<Course> GetCoursesByCatalogAndDiscipline(string catalogCode, string disciplineCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCoursesByCatalogAndDis" +
            "cipline", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCoursesByCatalogAndDi" +
            "sciplineResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Course>> GetCoursesByCatalogAndDisciplineAsync(string catalogCode, string disciplineCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCoursesByCatalogAndAre" +
            "a", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCoursesByCatalogAndArea" +
            "Response")]
        System.Collections.Generic.List<Course> GetCoursesByCatalogAndArea(string catalogCode, string areaCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCoursesByCatalogAndAre" +
            "a", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCoursesByCatalogAndArea" +
            "Response")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Course>> GetCoursesByCatalogAndAreaAsync(string catalogCode, string areaCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseRequisites", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseRequisitesResp" +
            "onse")]
        System.Collections.Generic.List<CourseRequisite> GetCourseRequisites(string courseNumber, string catalogCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseRequisites", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseRequisitesResp" +
            "onse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<CourseRequisite>> GetCourseRequisitesAsync(string courseNumber, string catalogCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionFeeOptions", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionFeeOptionsRe" +
            "sponse")]
        System.Collections.Generic.List<CourseFee> GetSectionFeeOptions(Section section);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionFeeOptions", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSectionFeeOptionsRe" +
            "sponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<CourseFee>> GetSectionFeeOptionsAsync(Section section);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseFees", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseFeesResponse")]
        System.Collections.Generic.List<CourseFee> GetCourseFees(string courseNumber, string catalogCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseFees", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseFeesResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<CourseFee>> GetCourseFeesAsync(string courseNumber, string catalogCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCatalogs", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCatalogsResponse")]
        System.Collections.Generic.List<Catalog> GetCatalogs();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCatalogs", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCatalogsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Catalog>> GetCatalogsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetInstructorAcademicSes" +
            "sionsTaught", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetInstructorAcadem" +
            "icSessionsTaughtResponse")]
        System.Collections.Generic.List<AcademicSession> GetInstructorAcademicSessionsTaught(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetInstructorAcademicSes" +
            "sionsTaught", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetInstructorAcadem" +
            "icSessionsTaughtResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<AcademicSession>> GetInstructorAcademicSessionsTaughtAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetBuildings", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetBuildingsResponse")]
        System.Collections.Generic.List<Building> GetBuildings();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetBuildings", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetBuildingsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Building>> GetBuildingsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetRooms", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetRoomsResponse")]
        System.Collections.Generic.List<Room> GetRooms();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetRooms", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetRoomsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Room>> GetRoomsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetRoomsForBuilding", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetRoomsForBuildingRespon" +
            "se")]
        System.Collections.Generic.List<Room> GetRoomsForBuilding(string buildingCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetRoomsForBuilding", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetRoomsForBuildingRespon" +
            "se")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Room>> GetRoomsForBuildingAsync(string buildingCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonHighSchoolInform" +
            "ation", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonHighSchoolInforma" +
            "tionResponse")]
        HighSchoolInformation GetPersonHighSchoolInformation(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonHighSchoolInform" +
            "ation", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonHighSchoolInforma" +
            "tionResponse")]
        System.Threading.Tasks.Task<HighSchoolInformation> GetPersonHighSchoolInformationAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsHighSchoolInfo" +
            "rmation", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsHighSchoolInfor" +
            "mationResponse")]
        System.Collections.Generic.List<HighSchoolInformation> GetPersonsHighSchoolInformation(System.Collections.Generic.List<string> iNumbers);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsHighSchoolInfo" +
            "rmation", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonsHighSchoolInfor" +
            "mationResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<HighSchoolInformation>> GetPersonsHighSchoolInformationAsync(System.Collections.Generic.List<string> iNumbers);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetWaitlistMaximumDefault", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetWaitlistMaximumDefaultRe" +
            "sponse")]
        int GetWaitlistMaximumDefault();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetWaitlistMaximumDefault", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetWaitlistMaximumDefaultRe" +
            "sponse")]
        System.Threading.Tasks.Task<int> GetWaitlistMaximumDefaultAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetChangedGrades", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetChangedGradesRespon" +
            "se")]
        System.Collections.Generic.List<GradeAudit> GetChangedGrades(System.Collections.Generic.List<string> iNumbers, System.DateTime since);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetChangedGrades", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetChangedGradesRespon" +
            "se")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<GradeAudit>> GetChangedGradesAsync(System.Collections.Generic.List<string> iNumbers, System.DateTime since);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredGradeAudits", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredGradeAuditsRespo" +
            "nse")]
        System.Collections.Generic.List<GradeAudit> GetFilteredGradeAudits(GradeAuditFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredGradeAudits", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredGradeAuditsRespo" +
            "nse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<GradeAudit>> GetFilteredGradeAuditsAsync(GradeAuditFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetDefaultInstructionHours" +
            "", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetDefaultInstructionHoursRe" +
            "sponse")]
        System.Collections.Generic.List<SectionInstructionHours> GetDefaultInstructionHours(string courseNumber, string catalogCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetDefaultInstructionHours" +
            "", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetDefaultInstructionHoursRe" +
            "sponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<SectionInstructionHours>> GetDefaultInstructionHoursAsync(string courseNumber, string catalogCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertNewSection", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertNewSectionResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(NoInstructionHoursFault), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertNewSectionNoInstructionHoursFa" +
            "ultFault", Name="NoInstructionHoursFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
        [System.ServiceModel.FaultContractAttribute(typeof(SectionConflictFault), Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertNewSectionSectionConflictFau" +
            "ltFault", Name="SectionConflictFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
        Section InsertNewSection(Section section);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertNewSection", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/InsertNewSectionResponse")]
        System.Threading.Tasks.Task<Section> InsertNewSectionAsync(Section section);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseHistories", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseHistoriesResponse" +
            "")]
        System.Collections.Generic.List<CourseHistory> GetCourseHistories(string courseNumber, int catalogYear);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseHistories", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseHistoriesResponse" +
            "")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<CourseHistory>> GetCourseHistoriesAsync(string courseNumber, int catalogYear);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonClass", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonClassResponse")]
        PersonClass GetPersonClass(string classId);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonClass", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonClassResponse")]
        System.Threading.Tasks.Task<PersonClass> GetPersonClassAsync(string classId);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSchoolCourseEquivalencie" +
            "s", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSchoolCourseEquivalencie" +
            "sResponse")]
        System.Collections.Generic.List<SchoolCourseEquivalency> GetSchoolCourseEquivalencies(string schoolId);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSchoolCourseEquivalencie" +
            "s", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetSchoolCourseEquivalencie" +
            "sResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<SchoolCourseEquivalency>> GetSchoolCourseEquivalenciesAsync(string schoolId);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredSchools", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredSchoolsRespo" +
            "nse")]
        System.Collections.Generic.List<School> GetFilteredSchools(SchoolFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredSchools", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredSchoolsRespo" +
            "nse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<School>> GetFilteredSchoolsAsync(SchoolFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredSchoolCourseEqu" +
            "ivalencies", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredSchoolCourseEq" +
            "uivalenciesResponse")]
        System.Collections.Generic.List<SchoolCourseEquivalency> GetFilteredSchoolCourseEquivalencies(SchoolCourseEquivalencyFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredSchoolCourseEqu" +
            "ivalencies", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredSchoolCourseEq" +
            "uivalenciesResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<SchoolCourseEquivalency>> GetFilteredSchoolCourseEquivalenciesAsync(SchoolCourseEquivalencyFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseEquivalencies", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseEquivalenciesRespon" +
            "se")]
        System.Collections.Generic.List<Course> GetCourseEquivalencies(string courseNumber, string catalogCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseEquivalencies", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetCourseEquivalenciesRespon" +
            "se")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Course>> GetCourseEquivalenciesAsync(string courseNumber, string catalogCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredSubAudits", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredSubAuditsRespon" +
            "se")]
        System.Collections.Generic.List<DegreeAuditSubAudit> GetFilteredSubAudits(DegreeAuditSubAuditFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredSubAudits", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetFilteredSubAuditsRespon" +
            "se")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<DegreeAuditSubAudit>> GetFilteredSubAuditsAsync(DegreeAuditSubAuditFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentAuthorizedAcade" +
            "micSessions", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentAuthorizedA" +
            "cademicSessionsResponse")]
        System.Collections.Generic.List<AcademicSession> GetStudentAuthorizedAcademicSessions(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentAuthorizedAcade" +
            "micSessions", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetStudentAuthorizedA" +
            "cademicSessionsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<AcademicSession>> GetStudentAuthorizedAcademicSessionsAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetEnrollment", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetEnrollmentResponse")]
        Enrollment GetEnrollment(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetEnrollment", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetEnrollmentResponse")]
        System.Threading.Tasks.Task<Enrollment> GetEnrollmentAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmission", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmissionResponse")]
        Admission GetAdmission(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmission", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetAdmissionResponse")]
        System.Threading.Tasks.Task<Admission> GetAdmissionAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonExamScores", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonExamScoresRespons" +
            "e")]
        System.Collections.Generic.List<ExamScore> GetPersonExamScores(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonExamScores", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetPersonExamScoresRespons" +
            "e")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<ExamScore>> GetPersonExamScoresAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetExams", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetExamsResponse")]
        System.Collections.Generic.List<Exam> GetExams();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetExams", ReplyAction="http://www.pelvenor.edu/Registration/v6/IRegistrationService/GetExamsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Exam>> GetExamsAsync();
    }
}
