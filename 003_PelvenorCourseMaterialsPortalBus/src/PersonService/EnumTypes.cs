namespace Pelvenor.CourseMaterialsPortal.Business.PersonService
{
    using System.CodeDom.Compiler;
    using System.Runtime.Serialization;
    
    
    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name="InstructionalMethodType", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum InstructionalMethodType {
        
        [EnumMember()]
        Lecture = 0,
        
        [EnumMember()]
        Lab = 1,
        
        [EnumMember()]
        Online = 2,
        
        [EnumMember()]
        DirectedStudy = 3,
        
        [EnumMember()]
        GuidedInstruction = 4,
        
        [EnumMember()]
        Hybrid = 5,
        
        [EnumMember()]
        Internship = 6,
        
        [EnumMember()]
        InternshipOffTrack = 7,
        
        [EnumMember()]
        StudentTeaching = 8,
        
        [EnumMember()]
        Tour = 9,
        
        [EnumMember()]
        Other = 10,
    }
    
    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name="LeaveType", Namespace="http://schemas.pelvenor.edu/HumanResources/v2")]
    public enum LeaveType {
        
        [EnumMember()]
        Sick = 0,
        
        [EnumMember()]
        Vacation = 1,
        
        [EnumMember()]
        VacationUseOrLose = 2,
        
        [EnumMember()]
        FamilyAndMedical = 3,
        
        [EnumMember()]
        Funeral = 4,
        
        [EnumMember()]
        Holiday = 5,
        
        [EnumMember()]
        Jury = 6,
        
        [EnumMember()]
        LeaveWithoutPay = 7,
        
        [EnumMember()]
        Military = 8,
        
        [EnumMember()]
        PublicService = 9,
        
        [EnumMember()]
        Snow = 10,
        
        [EnumMember()]
        TempleOrdinance = 11,
        
        [EnumMember()]
        Retired = 12,
    }
    
    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name="MajorApprovalLevels", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum MajorApprovalLevels {
        
        [EnumMember()]
        UnKnown = 0,
        
        [EnumMember()]
        DepartmentApprovalNeeded = 1,
        
        [EnumMember()]
        AdvisingApprovalNeeded = 2,
        
        [EnumMember()]
        OpenAssignments = 3,
    }
    
    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name="MaritalStatus", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.PersonManagement.Business.Entities")]
    public enum MaritalStatus {
        
        [EnumMember()]
        Divorced = 0,
        
        [EnumMember()]
        Married = 1,
        
        [EnumMember()]
        Separated = 2,
        
        [EnumMember()]
        Single = 3,
        
        [EnumMember()]
        Unknown = 4,
        
        [EnumMember()]
        Widowed = 5,
    }
    
    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name="NameFormat", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public enum NameFormat {
        
        [EnumMember()]
        LastRest = 0,
        
        [EnumMember()]
        LastRestNoComma = 1,
        
        [EnumMember()]
        RestLast = 2,
        
        [EnumMember()]
        LastPreferred = 3,
        
        [EnumMember()]
        LastPreferredNoComma = 4,
        
        [EnumMember()]
        PreferredLast = 5,
    }
    
    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name="PersonClassStatus", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum PersonClassStatus {
        
        [EnumMember()]
        Unknown = 0,
        
        [EnumMember()]
        Reserved = 1,
        
        [EnumMember()]
        BlockTransfer = 2,
        
        [EnumMember()]
        Comment = 3,
        
        [EnumMember()]
        Dropped = 4,
        
        [EnumMember()]
        Edited = 5,
        
        [EnumMember()]
        Reinstate = 6,
        
        [EnumMember()]
        WaitList = 7,
        
        [EnumMember()]
        NonCatalog = 8,
        
        [EnumMember()]
        PreTransfer = 9,
        
        [EnumMember()]
        Transfer = 10,
        
        [EnumMember()]
        Registered = 11,
        
        [EnumMember()]
        Waiver = 12,
        
        [EnumMember()]
        Withdrawn = 13,
        
        [EnumMember()]
        Void = 14,
        
        [EnumMember()]
        HistoryReserved = 15,
        
        [EnumMember()]
        HistoryDropped = 16,
        
        [EnumMember()]
        HistoryWaitList = 17,
        
        [EnumMember()]
        HistoryRegistered = 18,
        
        [EnumMember()]
        HistoryWithdrawn = 19,
        
        [EnumMember()]
        HistoryVoid = 20,
    }
    
    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name="PersonStatus", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.PersonManagement.Business.Entities")]
    public enum PersonStatus {
        
        [EnumMember()]
        Active = 0,
        
        [EnumMember()]
        Deceased = 1,
        
        [EnumMember()]
        DoNotGiveOutInfo = 2,
        
        [EnumMember()]
        DoesNotExist = 3,
        
        [EnumMember()]
        BannedFromCampus = 4,
    }
    
    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name="PhoneType", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public enum PhoneType {
        
        [EnumMember()]
        Home = 0,
        
        [EnumMember()]
        Local = 1,
        
        [EnumMember()]
        Campus = 2,
        
        [EnumMember()]
        PersonalVoice = 3,
        
        [EnumMember()]
        PersonalText = 4,
        
        [EnumMember()]
        EmergencyVoice = 5,
        
        [EnumMember()]
        EmergencyText = 6,
        
        [EnumMember()]
        EmergencyOtherVoice = 7,
        
        [EnumMember()]
        EmergencyOtherText = 8,
    }
    
    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name="RelativeType", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public enum RelativeType {
        
        [EnumMember()]
        Child = 0,
        
        [EnumMember()]
        Father = 1,
        
        [EnumMember()]
        Mother = 2,
        
        [EnumMember()]
        Guardian = 3,
        
        [EnumMember()]
        Dependent = 4,
        
        [EnumMember()]
        Sibling = 5,
        
        [EnumMember()]
        Husband = 6,
        
        [EnumMember()]
        Wife = 7,
        
        [EnumMember()]
        Other = 8,
    }
    
    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name="Role", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.PersonManagement.Business.Entities")]
    public enum Role {
        
        [EnumMember()]
        Employee = 0,
        
        [EnumMember()]
        RetiredEmployee = 1,
        
        [EnumMember()]
        AdminEmployee = 2,
        
        [EnumMember()]
        FacultyEmployee = 3,
        
        [EnumMember()]
        StaffEmployee = 4,
        
        [EnumMember()]
        FullTimeEmployee = 5,
        
        [EnumMember()]
        PartTimeEmployee = 6,
        
        [EnumMember()]
        TemporaryEmployee = 7,
        
        [EnumMember()]
        OnlineEmployee = 8,
        
        [EnumMember()]
        EmployeeSpouse = 9,
        
        [EnumMember()]
        EmployeeChild = 10,
        
        [EnumMember()]
        StudentEmployee = 11,
        
        [EnumMember()]
        Student = 12,
        
        [EnumMember()]
        SuspendedStudent = 13,
        
        [EnumMember()]
        TraditionalStudent = 14,
        
        [EnumMember()]
        NewStudent = 15,
        
        [EnumMember()]
        PetitionedStudent = 16,
        
        [EnumMember()]
        OnTrackStudent = 17,
        
        [EnumMember()]
        OffTrackStudent = 18,
        
        [EnumMember()]
        EnrolledStudent = 19,
        
        [EnumMember()]
        CurrentStudent = 20,
        
        [EnumMember()]
        PartTimeMatriculatedStudent = 21,
        
        [EnumMember()]
        NonMatriculatedStudent = 22,
        
        [EnumMember()]
        OnlineStudent = 23,
        
        [EnumMember()]
        ContinuingEdStudent = 24,
        
        [EnumMember()]
        MissionaryDeferredStudent = 25,
        
        [EnumMember()]
        Alumni = 26,
        
        [EnumMember()]
        StudentSpouse = 27,
        
        [EnumMember()]
        StudentChild = 28,
    }
    
    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name="SchoolClass", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum SchoolClass {
        
        [EnumMember()]
        Freshman = 0,
        
        [EnumMember()]
        Sophmore = 1,
        
        [EnumMember()]
        Junior = 2,
        
        [EnumMember()]
        Senior = 3,
        
        [EnumMember()]
        NonMatriculated = 4,
        
        [EnumMember()]
        Unknown = 5,
    }
    
    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name="SearchType", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.PersonManagement.Business.Entities")]
    public enum SearchType {
        
        [EnumMember()]
        StartsWith = 0,
        
        [EnumMember()]
        EndsWith = 1,
        
        [EnumMember()]
        Contains = 2,
        
        [EnumMember()]
        Exact = 3,
    }
    
    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name="SectionStatusType", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum SectionStatusType {
        
        [EnumMember()]
        Open = 0,
        
        [EnumMember()]
        ReOpened = 1,
        
        [EnumMember()]
        Closed = 2,
        
        [EnumMember()]
        Hold = 3,
        
        [EnumMember()]
        Cancelled = 4,
        
        [EnumMember()]
        Pending = 5,
    }
    
    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name="SectionType", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum SectionType {
        
        [EnumMember()]
        Day = 0,
        
        [EnumMember()]
        ContinuingEd = 1,
        
        [EnumMember()]
        Quest = 2,
        
        [EnumMember()]
        AcademicStart = 3,
        
        [EnumMember()]
        PreMissionary = 4,
        
        [EnumMember()]
        OnlineAGS = 5,
        
        [EnumMember()]
        OnlineBUS = 6,
        
        [EnumMember()]
        OnlineNursing = 7,
        
        [EnumMember()]
        Online = 8,
        
        [EnumMember()]
        Certificate = 9,
        
        [EnumMember()]
        Tour = 10,
        
        [EnumMember()]
        Internship = 11,
        
        [EnumMember()]
        Distance = 12,
        
        [EnumMember()]
        InternationalStudyProgram = 13,
        
        [EnumMember()]
        Extended = 14,
        
        [EnumMember()]
        Other = 15,
    }
    
    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name="Session", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum Session {
        
        [EnumMember()]
        Fall = 0,
        
        [EnumMember()]
        Winter = 1,
        
        [EnumMember()]
        Spring = 2,
        
        [EnumMember()]
        Summer = 3,
        
        [EnumMember()]
        Christmas = 4,
        
        [EnumMember()]
        Unknown = 5,
        
        [EnumMember()]
        OldSummerSemester = 6,
    }
    
    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name="SortType", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum SortType {
        
        [EnumMember()]
        Ascending = 0,
        
        [EnumMember()]
        Descending = 1,
    }
    
    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name="StudentRole", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Registration.Business.Entities")]
    public enum StudentRole {
        
        [EnumMember()]
        Student = 0,
        
        [EnumMember()]
        SuspendedStudent = 1,
        
        [EnumMember()]
        TraditionalStudent = 2,
        
        [EnumMember()]
        NewStudent = 3,
        
        [EnumMember()]
        PetitionedStudent = 4,
        
        [EnumMember()]
        OnTrackStudent = 5,
        
        [EnumMember()]
        OffTrackStudent = 6,
        
        [EnumMember()]
        EnrolledStudent = 7,
        
        [EnumMember()]
        CurrentStudent = 8,
        
        [EnumMember()]
        PartTimeMatriculatedStudent = 9,
        
        [EnumMember()]
        NonMatriculatedStudent = 10,
        
        [EnumMember()]
        OnlineStudent = 11,
        
        [EnumMember()]
        ContinuingEdStudent = 12,
        
        [EnumMember()]
        MissionaryDeferredStudent = 13,
        
        [EnumMember()]
        Alumni = 14,
    }
    
    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name="SubSession", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum SubSession {
        
        [EnumMember()]
        FirstBlock = 0,
        
        [EnumMember()]
        SecondBlock = 1,
        
        [EnumMember()]
        None = 2,
    }
    
    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name="Track", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public enum Track {
        
        [EnumMember()]
        FallWinter = 0,
        
        [EnumMember()]
        SpringFall = 1,
        
        [EnumMember()]
        WinterSpring = 2,
        
        [EnumMember()]
        PartTimeMatriculating = 3,
        
        [EnumMember()]
        NonMatriculating = 4,
        
        [EnumMember()]
        Online = 5,
        
        [EnumMember()]
        ConcurrentEnrollment = 6,
        
        [EnumMember()]
        ContinuingEducation = 7,
        
        [EnumMember()]
        Unknown = 8,
    }
    
    [GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [DataContractAttribute(Name="UpdateRelativeResult", Namespace="http://schemas.pelvenor.edu/person/v6")]
    public enum UpdateRelativeResult {
        
        [EnumMember()]
        Succeeded = 0,
        
        [EnumMember()]
        Failed = 1,
        
        [EnumMember()]
        InvalidRelativeId = 2,
        
        [EnumMember()]
        Warn = 3,
    }
}
