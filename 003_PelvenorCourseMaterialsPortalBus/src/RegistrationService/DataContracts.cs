// Registration v6 data contracts that IRegistrationService and the business code name (only the members the code uses).
using Pelvenor.CourseMaterialsPortal.Business.PersonService;
namespace Pelvenor.CourseMaterialsPortal.Business.RegistrationService {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AModAcademicSession", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class AModAcademicSession { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AcademicSubSession", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class AcademicSubSession { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AdmissionFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class AdmissionFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AdmissionTransferInformation", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class AdmissionTransferInformation { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AdmittedStudent", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class AdmittedStudent { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AdvisingCenter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class AdvisingCenter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AuditDegree", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class AuditDegree { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AuditFilterDegrees", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class AuditFilterDegrees { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AuditFilterPersonClasses", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class AuditFilterPersonClasses { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AuditFilterPersonNonCatalogClasses", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class AuditFilterPersonNonCatalogClasses { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AuditFilterPersonTransferClasses", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class AuditFilterPersonTransferClasses { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AuditPersonClass", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class AuditPersonClass { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AuditPersonNonCatalogClass", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class AuditPersonNonCatalogClass { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AuditPersonTransferClass", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class AuditPersonTransferClass { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Building", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class Building { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CatalogMajorEmphasisSummary", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class CatalogMajorEmphasisSummary { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CatalogMajorEmphasisSummaryFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class CatalogMajorEmphasisSummaryFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ClusterFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class ClusterFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Code", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class Code {
        [System.Runtime.Serialization.DataMemberAttribute()] public string CodeValue { get; set; }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Contact", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class Contact { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CourseAuthorization", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class CourseAuthorization { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CourseEquivalency", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class CourseEquivalency { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CourseFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class CourseFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CourseRequisite", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class CourseRequisite { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CourseSummary", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class CourseSummary { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CourseSummaryFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class CourseSummaryFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="DegreeAudit", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class DegreeAudit { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="DegreeAuditCourse", Namespace="")]
    public partial class DegreeAuditCourse { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="DegreeAuditSubAudit", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class DegreeAuditSubAudit { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="DegreeAuditSubAuditFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class DegreeAuditSubAuditFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Department", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class Department { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Discipline", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class Discipline { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="EmphasisFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class EmphasisFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Exam", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class Exam { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ExamConcordanceFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class ExamConcordanceFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ExamScore", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class ExamScore { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="FilteredDegreeAudits", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class FilteredDegreeAudits { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Grade", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class Grade { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="GradeAudit", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class GradeAudit { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="GradeAuditFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class GradeAuditFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="GradeType", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class GradeType { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="GraduationApplication", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class GraduationApplication { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="HeldFutureEnrollment", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class HeldFutureEnrollment { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="HighSchoolInformation", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class HighSchoolInformation { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="InvalidConcordanceFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class InvalidConcordanceFault { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="InvalidPathwayTranscriptDataFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class InvalidPathwayTranscriptDataFault { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="LiteDegreeAuditCourses", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class LiteDegreeAuditCourses { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="LiteDegreeAuditCoursesFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class LiteDegreeAuditCoursesFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="MajorMinorFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class MajorMinorFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="MajorRequirement", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class MajorRequirement { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="NoInstructionHoursFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class NoInstructionHoursFault { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="OfficialWithdrawal", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class OfficialWithdrawal { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="OfficialWithdrawalFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class OfficialWithdrawalFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PathwayPersonClass", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class PathwayPersonClass { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PathwayProgramCompletion", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class PathwayProgramCompletion { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PathwayTranscript", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class PathwayTranscript { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PathwayTranscriptUpdate", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class PathwayTranscriptUpdate { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PathwayTranscriptUpdateResults", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class PathwayTranscriptUpdateResults { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonClassChangeSet", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class PersonClassChangeSet { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonMajor", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class PersonMajor { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonMajorFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class PersonMajorFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonNonCatalogClass", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class PersonNonCatalogClass { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonNonCatalogClassFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class PersonNonCatalogClassFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonRegistration", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class PersonRegistration {
        [System.Runtime.Serialization.DataMemberAttribute()] public PersonClass PersonClass { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public System.Nullable<System.DateTime> DropDate { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public System.Nullable<System.DateTime> WaitlistDate { get; set; }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonRegistrationFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class PersonRegistrationFilter {
        [System.Runtime.Serialization.DataMemberAttribute()] public System.Collections.Generic.List<string> INumbers { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IncludeIfClassStatusIsEnrolled { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IncludeIfWithdrawn { get; set; }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonSubstituteCourseFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class PersonSubstituteCourseFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonTransferClassFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class PersonTransferClassFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PostBaccalaureateFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class PostBaccalaureateFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="RegistrationTime", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class RegistrationTime { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="RegistrationTimeFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class RegistrationTimeFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="RequisiteExam", Namespace="")]
    public partial class RequisiteExam { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Room", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class Room { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="School", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class School { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="SchoolCourseEquivalency", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class SchoolCourseEquivalency { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="SchoolCourseEquivalencyFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class SchoolCourseEquivalencyFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="SchoolFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class SchoolFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="SectionConflictFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class SectionConflictFault { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="SectionPermissionFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class SectionPermissionFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="SectionUpdatePreventedFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class SectionUpdatePreventedFault { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="SenderExceptionFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class SenderExceptionFault { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="TrackAuthorization", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class TrackAuthorization { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="UnofficialWithdrawal", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class UnofficialWithdrawal { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="UnofficialWithdrawalFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class UnofficialWithdrawalFilter { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="UpdateHighSchoolFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class UpdateHighSchoolFault { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="UpdatePersonHighSchoolInformationFault", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class UpdatePersonHighSchoolInformationFault { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="WaivedClassesFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class WaivedClassesFilter { }
}
