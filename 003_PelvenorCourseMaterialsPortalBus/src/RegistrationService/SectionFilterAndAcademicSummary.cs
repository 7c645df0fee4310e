using Pelvenor.CourseMaterialsPortal.Business.PersonService;
namespace Pelvenor.CourseMaterialsPortal.Business.RegistrationService {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Runtime.Serialization.DataContractAttribute(Name="SectionFilter", Namespace="http://schemas.registration.example/Registration/v6")]
    public class SectionFilter : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Building BuildingField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CourseNumberField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CourseNumberSearchTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<decimal> CreditRangeEndField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<decimal> CreditRangeStartField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Department DepartmentField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Discipline DisciplineField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool ExcludeCourseAreasField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool ExcludeCourseCommentsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool ExcludeInstructionHoursField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool ExcludeMeetingsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool ExcludeSectionCommentsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool ExcludeSectionRequirementsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<InstructionalMethodType> InstructionalMethodField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string InstructorINumberField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool MeetsAnyDaysField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<bool> MeetsFridayField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<bool> MeetsMondayField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<bool> MeetsSaturdayField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<bool> MeetsThursdayField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<bool> MeetsTuesdayField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<bool> MeetsWednesdayField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string OwnerCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Room RoomField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<SectionType> SectionTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Collections.Generic.List<SectionStatusType> StatusesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<bool> StudentViewableField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<SubSession> SubSessionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<int> TimeRangeEndField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<int> TimeRangeStartField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string TitleField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string TitleSearchTypeField;
        
        [global::System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Building Building {
            get {
                return this.BuildingField;
            }
            set {
                if ((object.ReferenceEquals(this.BuildingField, value) != true)) {
                    this.BuildingField = value;
                    this.RaisePropertyChanged("Building");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CourseNumber {
            get {
                return this.CourseNumberField;
            }
            set {
                if ((object.ReferenceEquals(this.CourseNumberField, value) != true)) {
                    this.CourseNumberField = value;
                    this.RaisePropertyChanged("CourseNumber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CourseNumberSearchType {
            get {
                return this.CourseNumberSearchTypeField;
            }
            set {
                if ((object.ReferenceEquals(this.CourseNumberSearchTypeField, value) != true)) {
                    this.CourseNumberSearchTypeField = value;
                    this.RaisePropertyChanged("CourseNumberSearchType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<decimal> CreditRangeEnd {
            get {
                return this.CreditRangeEndField;
            }
            set {
                if ((this.CreditRangeEndField.Equals(value) != true)) {
                    this.CreditRangeEndField = value;
                    this.RaisePropertyChanged("CreditRangeEnd");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<decimal> CreditRangeStart {
            get {
                return this.CreditRangeStartField;
            }
            set {
                if ((this.CreditRangeStartField.Equals(value) != true)) {
                    this.CreditRangeStartField = value;
                    this.RaisePropertyChanged("CreditRangeStart");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Department Department {
            get {
                return this.DepartmentField;
            }
            set {
                if ((object.ReferenceEquals(this.DepartmentField, value) != true)) {
                    this.DepartmentField = value;
                    this.RaisePropertyChanged("Department");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Discipline Discipline {
            get {
                return this.DisciplineField;
            }
            set {
                if ((object.ReferenceEquals(this.DisciplineField, value) != true)) {
                    this.DisciplineField = value;
                    this.RaisePropertyChanged("Discipline");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool ExcludeCourseAreas {
            get {
                return this.ExcludeCourseAreasField;
            }
            set {
                if ((this.ExcludeCourseAreasField.Equals(value) != true)) {
                    this.ExcludeCourseAreasField = value;
                    this.RaisePropertyChanged("ExcludeCourseAreas");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool ExcludeCourseComments {
            get {
                return this.ExcludeCourseCommentsField;
            }
            set {
                if ((this.ExcludeCourseCommentsField.Equals(value) != true)) {
                    this.ExcludeCourseCommentsField = value;
                    this.RaisePropertyChanged("ExcludeCourseComments");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool ExcludeInstructionHours {
            get {
                return this.ExcludeInstructionHoursField;
            }
            set {
                if ((this.ExcludeInstructionHoursField.Equals(value) != true)) {
                    this.ExcludeInstructionHoursField = value;
                    this.RaisePropertyChanged("ExcludeInstructionHours");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool ExcludeMeetings {
            get {
                return this.ExcludeMeetingsField;
            }
            set {
                if ((this.ExcludeMeetingsField.Equals(value) != true)) {
                    this.ExcludeMeetingsField = value;
                    this.RaisePropertyChanged("ExcludeMeetings");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool ExcludeSectionComments {
            get {
                return this.ExcludeSectionCommentsField;
            }
            set {
                if ((this.ExcludeSectionCommentsField.Equals(value) != true)) {
                    this.ExcludeSectionCommentsField = value;
                    this.RaisePropertyChanged("ExcludeSectionComments");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool ExcludeSectionRequirements {
            get {
                return this.ExcludeSectionRequirementsField;
            }
            set {
                if ((this.ExcludeSectionRequirementsField.Equals(value) != true)) {
                    this.ExcludeSectionRequirementsField = value;
                    this.RaisePropertyChanged("ExcludeSectionRequirements");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<InstructionalMethodType> InstructionalMethod {
            get {
                return this.InstructionalMethodField;
            }
            set {
                if ((this.InstructionalMethodField.Equals(value) != true)) {
                    this.InstructionalMethodField = value;
                    this.RaisePropertyChanged("InstructionalMethod");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string InstructorINumber {
            get {
                return this.InstructorINumberField;
            }
            set {
                if ((object.ReferenceEquals(this.InstructorINumberField, value) != true)) {
                    this.InstructorINumberField = value;
                    this.RaisePropertyChanged("InstructorINumber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool MeetsAnyDays {
            get {
                return this.MeetsAnyDaysField;
            }
            set {
                if ((this.MeetsAnyDaysField.Equals(value) != true)) {
                    this.MeetsAnyDaysField = value;
                    this.RaisePropertyChanged("MeetsAnyDays");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<bool> MeetsFriday {
            get {
                return this.MeetsFridayField;
            }
            set {
                if ((this.MeetsFridayField.Equals(value) != true)) {
                    this.MeetsFridayField = value;
                    this.RaisePropertyChanged("MeetsFriday");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<bool> MeetsMonday {
            get {
                return this.MeetsMondayField;
            }
            set {
                if ((this.MeetsMondayField.Equals(value) != true)) {
                    this.MeetsMondayField = value;
                    this.RaisePropertyChanged("MeetsMonday");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<bool> MeetsSaturday {
            get {
                return this.MeetsSaturdayField;
            }
            set {
                if ((this.MeetsSaturdayField.Equals(value) != true)) {
                    this.MeetsSaturdayField = value;
                    this.RaisePropertyChanged("MeetsSaturday");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<bool> MeetsThursday {
            get {
                return this.MeetsThursdayField;
            }
            set {
                if ((this.MeetsThursdayField.Equals(value) != true)) {
                    this.MeetsThursdayField = value;
                    this.RaisePropertyChanged("MeetsThursday");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<bool> MeetsTuesday {
            get {
                return this.MeetsTuesdayField;
            }
            set {
                if ((this.MeetsTuesdayField.Equals(value) != true)) {
                    this.MeetsTuesdayField = value;
                    this.RaisePropertyChanged("MeetsTuesday");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<bool> MeetsWednesday {
            get {
                return this.MeetsWednesdayField;
            }
            set {
                if ((this.MeetsWednesdayField.Equals(value) != true)) {
                    this.MeetsWednesdayField = value;
                    this.RaisePropertyChanged("MeetsWednesday");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OwnerCode {
            get {
                return this.OwnerCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.OwnerCodeField, value) != true)) {
                    this.OwnerCodeField = value;
                    this.RaisePropertyChanged("OwnerCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Room Room {
            get {
                return this.RoomField;
            }
            set {
                if ((object.ReferenceEquals(this.RoomField, value) != true)) {
                    this.RoomField = value;
                    this.RaisePropertyChanged("Room");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<SectionType> SectionType {
            get {
                return this.SectionTypeField;
            }
            set {
                if ((this.SectionTypeField.Equals(value) != true)) {
                    this.SectionTypeField = value;
                    this.RaisePropertyChanged("SectionType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Collections.Generic.List<SectionStatusType> Statuses {
            get {
                return this.StatusesField;
            }
            set {
                if ((object.ReferenceEquals(this.StatusesField, value) != true)) {
                    this.StatusesField = value;
                    this.RaisePropertyChanged("Statuses");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<bool> StudentViewable {
            get {
                return this.StudentViewableField;
            }
            set {
                if ((this.StudentViewableField.Equals(value) != true)) {
                    this.StudentViewableField = value;
                    this.RaisePropertyChanged("StudentViewable");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<SubSession> SubSession {
            get {
                return this.SubSessionField;
            }
            set {
                if ((this.SubSessionField.Equals(value) != true)) {
                    this.SubSessionField = value;
                    this.RaisePropertyChanged("SubSession");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<int> TimeRangeEnd {
            get {
                return this.TimeRangeEndField;
            }
            set {
                if ((this.TimeRangeEndField.Equals(value) != true)) {
                    this.TimeRangeEndField = value;
                    this.RaisePropertyChanged("TimeRangeEnd");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<int> TimeRangeStart {
            get {
                return this.TimeRangeStartField;
            }
            set {
                if ((this.TimeRangeStartField.Equals(value) != true)) {
                    this.TimeRangeStartField = value;
                    this.RaisePropertyChanged("TimeRangeStart");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Title {
            get {
                return this.TitleField;
            }
            set {
                if ((object.ReferenceEquals(this.TitleField, value) != true)) {
                    this.TitleField = value;
                    this.RaisePropertyChanged("Title");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string TitleSearchType {
            get {
                return this.TitleSearchTypeField;
            }
            set {
                if ((object.ReferenceEquals(this.TitleSearchTypeField, value) != true)) {
                    this.TitleSearchTypeField = value;
                    this.RaisePropertyChanged("TitleSearchType");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
	
	[System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AcademicSummary", Namespace="http://schemas.registration.example/Registration/v6")]
    public class AcademicSummary : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private AcademicStanding AcademicStandingField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> AdmitDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AdvisorIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string BillingTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Collections.Generic.List<Cluster> ClustersField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<decimal> CumCreditsCarriedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<decimal> CumCreditsEarnedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<decimal> CumDegreeProgressField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<decimal> CumGpaField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<decimal> CurrentCreditsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<decimal> CurrentDegreeProgressField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private CurrentProgramEnrollmentStatus CurrentProgramEnrollmentStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Collections.Generic.List<Emphasis> EmphasesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> ExpectedDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Session ExpectedGraduationSessionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ExpectedGraduationYearField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> FirstAttendedDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Session FirstAttendedSessionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string INumberField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> LastAttendedDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Session LastAttendedSessionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Catalog MajorCatalogField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Collections.Generic.List<MajorMinor> MajorsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Collections.Generic.List<MajorMinor> MinorsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Session PermanentExpectedSessionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PermanentExpectedYearField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<decimal> ResidentCreditsCarriedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<decimal> ResidentCreditsEarnedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<decimal> ResidentQualityCreditsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private SchoolClass SchoolClassField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal SemesterGpaField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<Track> TrackField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal TransferCreditsEarnedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> WithdrawDateField;
        
        [global::System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public AcademicStanding AcademicStanding {
            get {
                return this.AcademicStandingField;
            }
            set {
                if ((this.AcademicStandingField.Equals(value) != true)) {
                    this.AcademicStandingField = value;
                    this.RaisePropertyChanged("AcademicStanding");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> AdmitDate {
            get {
                return this.AdmitDateField;
            }
            set {
                if ((this.AdmitDateField.Equals(value) != true)) {
                    this.AdmitDateField = value;
                    this.RaisePropertyChanged("AdmitDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AdvisorId {
            get {
                return this.AdvisorIdField;
            }
            set {
                if ((object.ReferenceEquals(this.AdvisorIdField, value) != true)) {
                    this.AdvisorIdField = value;
                    this.RaisePropertyChanged("AdvisorId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string BillingType {
            get {
                return this.BillingTypeField;
            }
            set {
                if ((object.ReferenceEquals(this.BillingTypeField, value) != true)) {
                    this.BillingTypeField = value;
                    this.RaisePropertyChanged("BillingType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Collections.Generic.List<Cluster> Clusters {
            get {
                return this.ClustersField;
            }
            set {
                if ((object.ReferenceEquals(this.ClustersField, value) != true)) {
                    this.ClustersField = value;
                    this.RaisePropertyChanged("Clusters");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<decimal> CumCreditsCarried {
            get {
                return this.CumCreditsCarriedField;
            }
            set {
                if ((this.CumCreditsCarriedField.Equals(value) != true)) {
                    this.CumCreditsCarriedField = value;
                    this.RaisePropertyChanged("CumCreditsCarried");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<decimal> CumCreditsEarned {
            get {
                return this.CumCreditsEarnedField;
            }
            set {
                if ((this.CumCreditsEarnedField.Equals(value) != true)) {
                    this.CumCreditsEarnedField = value;
                    this.RaisePropertyChanged("CumCreditsEarned");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<decimal> CumDegreeProgress {
            get {
                return this.CumDegreeProgressField;
            }
            set {
                if ((this.CumDegreeProgressField.Equals(value) != true)) {
                    this.CumDegreeProgressField = value;
                    this.RaisePropertyChanged("CumDegreeProgress");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<decimal> CumGpa {
            get {
                return this.CumGpaField;
            }
            set {
                if ((this.CumGpaField.Equals(value) != true)) {
                    this.CumGpaField = value;
                    this.RaisePropertyChanged("CumGpa");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<decimal> CurrentCredits {
            get {
                return this.CurrentCreditsField;
            }
            set {
                if ((this.CurrentCreditsField.Equals(value) != true)) {
                    this.CurrentCreditsField = value;
                    this.RaisePropertyChanged("CurrentCredits");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<decimal> CurrentDegreeProgress {
            get {
                return this.CurrentDegreeProgressField;
            }
            set {
                if ((this.CurrentDegreeProgressField.Equals(value) != true)) {
                    this.CurrentDegreeProgressField = value;
                    this.RaisePropertyChanged("CurrentDegreeProgress");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public CurrentProgramEnrollmentStatus CurrentProgramEnrollmentStatus {
            get {
                return this.CurrentProgramEnrollmentStatusField;
            }
            set {
                if ((this.CurrentProgramEnrollmentStatusField.Equals(value) != true)) {
                    this.CurrentProgramEnrollmentStatusField = value;
                    this.RaisePropertyChanged("CurrentProgramEnrollmentStatus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Collections.Generic.List<Emphasis> Emphases {
            get {
                return this.EmphasesField;
            }
            set {
                if ((object.ReferenceEquals(this.EmphasesField, value) != true)) {
                    this.EmphasesField = value;
                    this.RaisePropertyChanged("Emphases");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> ExpectedDate {
            get {
                return this.ExpectedDateField;
            }
            set {
                if ((this.ExpectedDateField.Equals(value) != true)) {
                    this.ExpectedDateField = value;
                    this.RaisePropertyChanged("ExpectedDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Session ExpectedGraduationSession {
            get {
                return this.ExpectedGraduationSessionField;
            }
            set {
                if ((object.Equals(this.ExpectedGraduationSessionField, value) != true)) {
                    this.ExpectedGraduationSessionField = value;
                    this.RaisePropertyChanged("ExpectedGraduationSession");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ExpectedGraduationYear {
            get {
                return this.ExpectedGraduationYearField;
            }
            set {
                if ((this.ExpectedGraduationYearField.Equals(value) != true)) {
                    this.ExpectedGraduationYearField = value;
                    this.RaisePropertyChanged("ExpectedGraduationYear");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> FirstAttendedDate {
            get {
                return this.FirstAttendedDateField;
            }
            set {
                if ((this.FirstAttendedDateField.Equals(value) != true)) {
                    this.FirstAttendedDateField = value;
                    this.RaisePropertyChanged("FirstAttendedDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Session FirstAttendedSession {
            get {
                return this.FirstAttendedSessionField;
            }
            set {
                if ((object.Equals(this.FirstAttendedSessionField, value) != true)) {
                    this.FirstAttendedSessionField = value;
                    this.RaisePropertyChanged("FirstAttendedSession");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string INumber {
            get {
                return this.INumberField;
            }
            set {
                if ((object.ReferenceEquals(this.INumberField, value) != true)) {
                    this.INumberField = value;
                    this.RaisePropertyChanged("INumber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> LastAttendedDate {
            get {
                return this.LastAttendedDateField;
            }
            set {
                if ((this.LastAttendedDateField.Equals(value) != true)) {
                    this.LastAttendedDateField = value;
                    this.RaisePropertyChanged("LastAttendedDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Session LastAttendedSession {
            get {
                return this.LastAttendedSessionField;
            }
            set {
                if ((object.Equals(this.LastAttendedSessionField, value) != true)) {
                    this.LastAttendedSessionField = value;
                    this.RaisePropertyChanged("LastAttendedSession");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Catalog MajorCatalog {
            get {
                return this.MajorCatalogField;
            }
            set {
                if ((object.ReferenceEquals(this.MajorCatalogField, value) != true)) {
                    this.MajorCatalogField = value;
                    this.RaisePropertyChanged("MajorCatalog");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Collections.Generic.List<MajorMinor> Majors {
            get {
                return this.MajorsField;
            }
            set {
                if ((object.ReferenceEquals(this.MajorsField, value) != true)) {
                    this.MajorsField = value;
                    this.RaisePropertyChanged("Majors");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Collections.Generic.List<MajorMinor> Minors {
            get {
                return this.MinorsField;
            }
            set {
                if ((object.ReferenceEquals(this.MinorsField, value) != true)) {
                    this.MinorsField = value;
                    this.RaisePropertyChanged("Minors");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Session PermanentExpectedSession {
            get {
                return this.PermanentExpectedSessionField;
            }
            set {
                if ((object.Equals(this.PermanentExpectedSessionField, value) != true)) {
                    this.PermanentExpectedSessionField = value;
                    this.RaisePropertyChanged("PermanentExpectedSession");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int PermanentExpectedYear {
            get {
                return this.PermanentExpectedYearField;
            }
            set {
                if ((this.PermanentExpectedYearField.Equals(value) != true)) {
                    this.PermanentExpectedYearField = value;
                    this.RaisePropertyChanged("PermanentExpectedYear");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<decimal> ResidentCreditsCarried {
            get {
                return this.ResidentCreditsCarriedField;
            }
            set {
                if ((this.ResidentCreditsCarriedField.Equals(value) != true)) {
                    this.ResidentCreditsCarriedField = value;
                    this.RaisePropertyChanged("ResidentCreditsCarried");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<decimal> ResidentCreditsEarned {
            get {
                return this.ResidentCreditsEarnedField;
            }
            set {
                if ((this.ResidentCreditsEarnedField.Equals(value) != true)) {
                    this.ResidentCreditsEarnedField = value;
                    this.RaisePropertyChanged("ResidentCreditsEarned");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<decimal> ResidentQualityCredits {
            get {
                return this.ResidentQualityCreditsField;
            }
            set {
                if ((this.ResidentQualityCreditsField.Equals(value) != true)) {
                    this.ResidentQualityCreditsField = value;
                    this.RaisePropertyChanged("ResidentQualityCredits");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public SchoolClass SchoolClass {
            get {
                return this.SchoolClassField;
            }
            set {
                if ((this.SchoolClassField.Equals(value) != true)) {
                    this.SchoolClassField = value;
                    this.RaisePropertyChanged("SchoolClass");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal SemesterGpa {
            get {
                return this.SemesterGpaField;
            }
            set {
                if ((this.SemesterGpaField.Equals(value) != true)) {
                    this.SemesterGpaField = value;
                    this.RaisePropertyChanged("SemesterGpa");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<Track> Track {
            get {
                return this.TrackField;
            }
            set {
                if ((this.TrackField.Equals(value) != true)) {
                    this.TrackField = value;
                    this.RaisePropertyChanged("Track");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal TransferCreditsEarned {
            get {
                return this.TransferCreditsEarnedField;
            }
            set {
                if ((this.TransferCreditsEarnedField.Equals(value) != true)) {
                    this.TransferCreditsEarnedField = value;
                    this.RaisePropertyChanged("TransferCreditsEarned");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> WithdrawDate {
            get {
                return this.WithdrawDateField;
            }
            set {
                if ((this.WithdrawDateField.Equals(value) != true)) {
                    this.WithdrawDateField = value;
                    this.RaisePropertyChanged("WithdrawDate");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
