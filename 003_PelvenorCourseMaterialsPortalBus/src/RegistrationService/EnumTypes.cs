namespace Pelvenor.CourseMaterialsPortal.Business.RegistrationService
{
    using System.CodeDom.Compiler;
    using System.Runtime.Serialization;

    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name = "AcademicStanding", Namespace = "http://schemas.pelvenor.edu/Registration/v6")]
    public enum AcademicStanding
    {

        [EnumMember()]
        AcademicProbation = 0,

        [EnumMember()]
        AcademicSuspension = 1,

        [EnumMember()]
        Admitted = 2,

        [EnumMember()]
        Dismissal = 3,

        [EnumMember()]
        Graduated = 4,

        [EnumMember()]
        Pending = 5,

        [EnumMember()]
        Satisfactory = 6,

        [EnumMember()]
        Warning = 7,

        [EnumMember()]
        Withdrawn = 8,

        [EnumMember()]
        Other = 9,
    }

    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name = "AdmissionStatus", Namespace = "http://schemas.pelvenor.edu/Registration/v6")]
    public enum AdmissionStatus
    {

        [EnumMember()]
        Admitted = 0,

        [EnumMember()]
        Deferred = 1,

        [EnumMember()]
        Graduated = 2,

        [EnumMember()]
        NoShow = 3,

        [EnumMember()]
        Withdrew = 4,

        [EnumMember()]
        Unknown = 5,
    }

    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name = "AuditType", Namespace = "http://schemas.datacontract.org/2004/07/PELVENOR.Registration.Business.AuditRecords.Models")]
    public enum AuditType
    {

        [EnumMember()]
        Inserted = 0,

        [EnumMember()]
        Updated = 1,

        [EnumMember()]
        Deleted = 2,

        [EnumMember()]
        Unknown = 3,
    }

    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name = "CourseAuthorizationConditionType", Namespace = "http://schemas.pelvenor.edu/Registration/v6")]
    public enum CourseAuthorizationConditionType
    {

        [EnumMember()]
        Conflict = 0,

        [EnumMember()]
        NoSeats = 1,

        [EnumMember()]
        PreRequisite = 2,

        [EnumMember()]
        SectionRequirement = 3,
    }

    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name = "CourseAuthorizationReasonType", Namespace = "http://schemas.pelvenor.edu/Registration/v6")]
    public enum CourseAuthorizationReasonType
    {

        [EnumMember()]
        RequiredForGraduation = 0,

        [EnumMember()]
        AddAfterRegistrationDeadline = 1,

        [EnumMember()]
        SeatsAvailable = 2,

        [EnumMember()]
        DemonstratedCompetency = 3,

        [EnumMember()]
        InstructorApproval = 4,

        [EnumMember()]
        ProbationException = 5,

        [EnumMember()]
        WaitList = 6,

        [EnumMember()]
        EpsInternship = 7,
    }

    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name = "CourseLevel", Namespace = "http://schemas.pelvenor.edu/Registration/v6")]
    public enum CourseLevel
    {

        [EnumMember()]
        LowerDivision = 0,

        [EnumMember()]
        UpperDivision = 1,

        [EnumMember()]
        Other = 2,
    }

    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name = "CurrentProgramEnrollmentStatus", Namespace = "http://schemas.pelvenor.edu/Registration/v6")]
    public enum CurrentProgramEnrollmentStatus
    {

        [EnumMember()]
        Unknown = 0,

        [EnumMember()]
        New = 1,

        [EnumMember()]
        Hold = 2,

        [EnumMember()]
        Continuing = 3,

        [EnumMember()]
        MissionaryDeferred = 4,

        [EnumMember()]
        NoShow = 5,

        [EnumMember()]
        Graduated = 6,

        [EnumMember()]
        Returning = 7,

        [EnumMember()]
        Withdrawn = 8,
    }

    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name = "DegreeType", Namespace = "http://schemas.pelvenor.edu/Registration/v6")]
    public enum DegreeType
    {

        [EnumMember()]
        Unknown = 0,

        [EnumMember()]
        Associate = 1,

        [EnumMember()]
        Bachelor = 2,

        [EnumMember()]
        Certificate = 6,
    }

    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name = "DoubleCountingType", Namespace = "http://schemas.pelvenor.edu/Registration/v6")]
    public enum DoubleCountingType
    {

        [EnumMember()]
        None = 0,

        [EnumMember()]
        NextSubAudit = 1,

        [EnumMember()]
        CurrentSubAudit = 2,

        [EnumMember()]
        CurrentAndNextSubAudit = 3,
    }

    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name = "GraduationApplicationStatus", Namespace = "http://schemas.pelvenor.edu/Registration/v6")]
    public enum GraduationApplicationStatus
    {

        [EnumMember()]
        AppliedForGraduation = 0,

        [EnumMember()]
        ApplicationReviewed = 1,

        [EnumMember()]
        DegreeAuditComplete = 2,

        [EnumMember()]
        AcademicDismissalHold = 3,

        [EnumMember()]
        DegreePosted = 4,

        [EnumMember()]
        ExpiredIncomplete = 5,

        [EnumMember()]
        BursarOfficeHold = 6,

        [EnumMember()]
        FinalGradesPosted = 7,

        [EnumMember()]
        Graduated = 8,

        [EnumMember()]
        Incomplete = 9,

        [EnumMember()]
        ApplicationInReview = 10,

        [EnumMember()]
        StudentHonorHold = 11,

        [EnumMember()]
        AcademicSuspensionHold = 12,

        [EnumMember()]
        StudentWithdrewApplication = 13,

        [EnumMember()]
        PathwayApplication = 14,

        [EnumMember()]
        PathwayCompleted = 15,

        [EnumMember()]
        PathwayRecognition = 16,

        [EnumMember()]
        PathwayIncomplete = 17,

        [EnumMember()]
        CompletePending = 18,

        [EnumMember()]
        PathwayRecognitionPrinted = 19,

        [EnumMember()]
        PathwayCertificatePrinted = 20,
    }
}
