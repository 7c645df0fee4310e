using System.Runtime.Serialization;
namespace Pelvenor.CourseMaterialsPortal.Business.RegistrationService
{
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="SubAuditType", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum SubAuditType : int
    {
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Emphasis = 0,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Major = 1,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Minor = 2,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Foundation = 3,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Concentration = 4,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Cluster = 5,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Residence = 6,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        University = 7,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        UpperDivision = 8,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Religion = 9,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Unknown = 10,
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonClassStatus", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum PersonClassStatus : int
    {
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Unknown = 0,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Reserved = 1,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        BlockTransfer = 2,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Comment = 3,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Dropped = 4,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Edited = 5,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Reinstate = 6,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        WaitList = 7,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        NonCatalog = 8,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        PreTransfer = 9,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Transfer = 10,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Registered = 11,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Waiver = 12,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Withdrawn = 13,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Void = 14,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        HistoryReserved = 15,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        HistoryDropped = 16,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        HistoryWaitList = 17,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        HistoryRegistered = 18,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        HistoryWithdrawn = 19,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        HistoryVoid = 20,
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="SortType", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum SortType : int
    {
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Ascending = 0,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Descending = 1,
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="StudentRole", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Registration.Business.Entities")]
    public enum StudentRole : int
    {
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Student = 0,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        SuspendedStudent = 1,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        TraditionalStudent = 2,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        NewStudent = 3,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        PetitionedStudent = 4,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        OnTrackStudent = 5,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        OffTrackStudent = 6,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        EnrolledStudent = 7,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        CurrentStudent = 8,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        PartTimeMatriculatedStudent = 9,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        NonMatriculatedStudent = 10,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        OnlineStudent = 11,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ContinuingEdStudent = 12,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        MissionaryDeferredStudent = 13,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Alumni = 14,
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="SubSession", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum SubSession : int
    {
        [System.Runtime.Serialization.EnumMemberAttribute()]
        FirstBlock = 0,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        SecondBlock = 1,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        None = 2,
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="WithdrawalCriteria", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum WithdrawalCriteria : int
    {
        [System.Runtime.Serialization.EnumMemberAttribute()]
        FinancialAid = 0,
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Track", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum Track : int
    {
        [System.Runtime.Serialization.EnumMemberAttribute()]
        FallWinter = 0,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        SpringFall = 1,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        WinterSpring = 2,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        PartTimeMatriculating = 3,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        NonMatriculating = 4,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Online = 5,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ConcurrentEnrollment = 6,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ContinuingEducation = 7,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Unknown = 8,
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="SectionType", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum SectionType : int
    {
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Day = 0,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ContinuingEd = 1,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Quest = 2,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        AcademicStart = 3,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        PreMissionary = 4,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        OnlineAGS = 5,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        OnlineBUS = 6,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        OnlineNursing = 7,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Online = 8,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Certificate = 9,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Tour = 10,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Internship = 11,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Distance = 12,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        InternationalStudyProgram = 13,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Extended = 14,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Other = 15,
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="InstructionalMethodType", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum InstructionalMethodType : int
    {
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Lecture = 0,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Lab = 1,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Online = 2,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        DirectedStudy = 3,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        GuidedInstruction = 4,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Hybrid = 5,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Internship = 6,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        InternshipOffTrack = 7,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        StudentTeaching = 8,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Tour = 9,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Other = 10,
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="SectionStatusType", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum SectionStatusType : int
    {
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Open = 0,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ReOpened = 1,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Closed = 2,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Hold = 3,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Cancelled = 4,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Pending = 5,
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="RequisiteType", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum RequisiteType : int
    {
        [System.Runtime.Serialization.EnumMemberAttribute()]
        PreRequisite = 0,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        CoRequisite = 1,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Concurrent = 2,
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Session", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum Session : int
    {
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Fall = 0,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Winter = 1,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Spring = 2,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Summer = 3,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Christmas = 4,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Unknown = 5,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        OldSummerSemester = 6,
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="SchoolClass", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum SchoolClass : int
    {
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Freshman = 0,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Sophmore = 1,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Junior = 2,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Senior = 3,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        NonMatriculated = 4,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Unknown = 5,
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="MajorApprovalLevels", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum MajorApprovalLevels : int
    {
        [System.Runtime.Serialization.EnumMemberAttribute()]
        UnKnown = 0,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        DepartmentApprovalNeeded = 1,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        AdvisingApprovalNeeded = 2,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        OpenAssignments = 3,
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="UpdateGradesError", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum UpdateGradesError : int
    {
        [System.Runtime.Serialization.EnumMemberAttribute()]
        NoPermission = 0,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        InvalidMidTermGrade = 1,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        InvalidFinalGrade = 2,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        CannotUpdateMidTermGrade = 3,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        CannotUpdateFinalGrade = 4,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        MidTermGradeUpdateUnavailable = 5,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        FinalGradeUpdateUnavailable = 6,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        GradeUpdateUnavailable = 7,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        OriginalPersonClassNotFound = 8,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        GradeUpdateFailed = 9,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        None = 10,
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PathwayProgramCompletionAction", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Registration.Business.Pathway")]
    public enum PathwayProgramCompletionAction : int
    {
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Add = 0,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Update = 1,
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Delete = 2,
    }
}
