namespace Pelvenor.CourseMaterialsPortal.Business.PersonService {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Course", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public class Course : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Collections.Generic.List<CourseArea> areasField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Catalog catalogField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string commentsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Collections.Generic.List<CourseFee> courseFeesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string courseIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string courseNumberField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string departmentCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string departmentNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string disciplineCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string disciplineNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal estimatedCourseFeeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string feeCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string gradeTypeCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Collections.Generic.List<CourseHistory> historiesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool isRepeatableField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool isRetakeableField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private CourseLevel levelField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal maximumCreditHoursField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal maximumRepeatableCreditHoursField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int maximumRepeatableTimesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal minimumCreditHoursField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Syllabus syllabusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string titleField;
        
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
        public System.Collections.Generic.List<CourseArea> Areas {
            get {
                return this.areasField;
            }
            set {
                if ((object.ReferenceEquals(this.areasField, value) != true)) {
                    this.areasField = value;
                    this.RaisePropertyChanged("Areas");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Catalog Catalog {
            get {
                return this.catalogField;
            }
            set {
                if ((object.ReferenceEquals(this.catalogField, value) != true)) {
                    this.catalogField = value;
                    this.RaisePropertyChanged("Catalog");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Comments {
            get {
                return this.commentsField;
            }
            set {
                if ((object.ReferenceEquals(this.commentsField, value) != true)) {
                    this.commentsField = value;
                    this.RaisePropertyChanged("Comments");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Collections.Generic.List<CourseFee> CourseFees {
            get {
                return this.courseFeesField;
            }
            set {
                if ((object.ReferenceEquals(this.courseFeesField, value) != true)) {
                    this.courseFeesField = value;
                    this.RaisePropertyChanged("CourseFees");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CourseID {
            get {
                return this.courseIDField;
            }
            set {
                if ((object.ReferenceEquals(this.courseIDField, value) != true)) {
                    this.courseIDField = value;
                    this.RaisePropertyChanged("CourseID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CourseNumber {
            get {
                return this.courseNumberField;
            }
            set {
                if ((object.ReferenceEquals(this.courseNumberField, value) != true)) {
                    this.courseNumberField = value;
                    this.RaisePropertyChanged("CourseNumber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DepartmentCode {
            get {
                return this.departmentCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.departmentCodeField, value) != true)) {
                    this.departmentCodeField = value;
                    this.RaisePropertyChanged("DepartmentCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DepartmentName {
            get {
                return this.departmentNameField;
            }
            set {
                if ((object.ReferenceEquals(this.departmentNameField, value) != true)) {
                    this.departmentNameField = value;
                    this.RaisePropertyChanged("DepartmentName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DisciplineCode {
            get {
                return this.disciplineCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.disciplineCodeField, value) != true)) {
                    this.disciplineCodeField = value;
                    this.RaisePropertyChanged("DisciplineCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DisciplineName {
            get {
                return this.disciplineNameField;
            }
            set {
                if ((object.ReferenceEquals(this.disciplineNameField, value) != true)) {
                    this.disciplineNameField = value;
                    this.RaisePropertyChanged("DisciplineName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal EstimatedCourseFee {
            get {
                return this.estimatedCourseFeeField;
            }
            set {
                if ((this.estimatedCourseFeeField.Equals(value) != true)) {
                    this.estimatedCourseFeeField = value;
                    this.RaisePropertyChanged("EstimatedCourseFee");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string FeeCode {
            get {
                return this.feeCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.feeCodeField, value) != true)) {
                    this.feeCodeField = value;
                    this.RaisePropertyChanged("FeeCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string GradeTypeCode {
            get {
                return this.gradeTypeCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.gradeTypeCodeField, value) != true)) {
                    this.gradeTypeCodeField = value;
                    this.RaisePropertyChanged("GradeTypeCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Collections.Generic.List<CourseHistory> Histories {
            get {
                return this.historiesField;
            }
            set {
                if ((object.ReferenceEquals(this.historiesField, value) != true)) {
                    this.historiesField = value;
                    this.RaisePropertyChanged("Histories");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsRepeatable {
            get {
                return this.isRepeatableField;
            }
            set {
                if ((this.isRepeatableField.Equals(value) != true)) {
                    this.isRepeatableField = value;
                    this.RaisePropertyChanged("IsRepeatable");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsRetakeable {
            get {
                return this.isRetakeableField;
            }
            set {
                if ((this.isRetakeableField.Equals(value) != true)) {
                    this.isRetakeableField = value;
                    this.RaisePropertyChanged("IsRetakeable");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public CourseLevel Level {
            get {
                return this.levelField;
            }
            set {
                if ((this.levelField.Equals(value) != true)) {
                    this.levelField = value;
                    this.RaisePropertyChanged("Level");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal MaximumCreditHours {
            get {
                return this.maximumCreditHoursField;
            }
            set {
                if ((this.maximumCreditHoursField.Equals(value) != true)) {
                    this.maximumCreditHoursField = value;
                    this.RaisePropertyChanged("MaximumCreditHours");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal MaximumRepeatableCreditHours {
            get {
                return this.maximumRepeatableCreditHoursField;
            }
            set {
                if ((this.maximumRepeatableCreditHoursField.Equals(value) != true)) {
                    this.maximumRepeatableCreditHoursField = value;
                    this.RaisePropertyChanged("MaximumRepeatableCreditHours");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int MaximumRepeatableTimes {
            get {
                return this.maximumRepeatableTimesField;
            }
            set {
                if ((this.maximumRepeatableTimesField.Equals(value) != true)) {
                    this.maximumRepeatableTimesField = value;
                    this.RaisePropertyChanged("MaximumRepeatableTimes");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal MinimumCreditHours {
            get {
                return this.minimumCreditHoursField;
            }
            set {
                if ((this.minimumCreditHoursField.Equals(value) != true)) {
                    this.minimumCreditHoursField = value;
                    this.RaisePropertyChanged("MinimumCreditHours");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Syllabus Syllabus {
            get {
                return this.syllabusField;
            }
            set {
                if ((object.ReferenceEquals(this.syllabusField, value) != true)) {
                    this.syllabusField = value;
                    this.RaisePropertyChanged("Syllabus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Title {
            get {
                return this.titleField;
            }
            set {
                if ((object.ReferenceEquals(this.titleField, value) != true)) {
                    this.titleField = value;
                    this.RaisePropertyChanged("Title");
                }
            }
        }

        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        protected void RaisePropertyChanged(string propertyName)
        {
            System.ComponentModel.PropertyChangedEventHandler changed = PropertyChanged;
            if ((changed != null))
            {
                changed(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="SectionInstructionHours", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public class SectionInstructionHours : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal hoursField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal hoursPerCreditField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private InstructionalMethodType typeField;
        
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
        public decimal Hours {
            get {
                return this.hoursField;
            }
            set {
                if ((this.hoursField.Equals(value) != true)) {
                    this.hoursField = value;
                    this.RaisePropertyChanged("Hours");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal HoursPerCredit {
            get {
                return this.hoursPerCreditField;
            }
            set {
                if ((this.hoursPerCreditField.Equals(value) != true)) {
                    this.hoursPerCreditField = value;
                    this.RaisePropertyChanged("HoursPerCredit");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public InstructionalMethodType Type {
            get {
                return this.typeField;
            }
            set {
                if ((this.typeField.Equals(value) != true)) {
                    this.typeField = value;
                    this.RaisePropertyChanged("Type");
                }
            }
        }

        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        protected void RaisePropertyChanged(string propertyName)
        {
            System.ComponentModel.PropertyChangedEventHandler changed = PropertyChanged;
            if ((changed != null))
            {
                changed(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="SectionMeeting", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public class SectionMeeting : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime beginDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int beginTimeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string buildingField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string campusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string daysField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime endDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int endTimeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal hoursPerWeekField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private InstructionalMethodType instructionalMethodField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool meetsOnFridayField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool meetsOnMondayField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool meetsOnSaturdayField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool meetsOnSundayField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool meetsOnThursdayField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool meetsOnTuesdayField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool meetsOnWednesdayField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string roomField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string sectionMeetingIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal totalHoursField;
        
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
        public System.DateTime BeginDate {
            get {
                return this.beginDateField;
            }
            set {
                if ((this.beginDateField.Equals(value) != true)) {
                    this.beginDateField = value;
                    this.RaisePropertyChanged("BeginDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int BeginTime {
            get {
                return this.beginTimeField;
            }
            set {
                if ((this.beginTimeField.Equals(value) != true)) {
                    this.beginTimeField = value;
                    this.RaisePropertyChanged("BeginTime");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Building {
            get {
                return this.buildingField;
            }
            set {
                if ((object.ReferenceEquals(this.buildingField, value) != true)) {
                    this.buildingField = value;
                    this.RaisePropertyChanged("Building");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Campus {
            get {
                return this.campusField;
            }
            set {
                if ((object.ReferenceEquals(this.campusField, value) != true)) {
                    this.campusField = value;
                    this.RaisePropertyChanged("Campus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Days {
            get {
                return this.daysField;
            }
            set {
                if ((object.ReferenceEquals(this.daysField, value) != true)) {
                    this.daysField = value;
                    this.RaisePropertyChanged("Days");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime EndDate {
            get {
                return this.endDateField;
            }
            set {
                if ((this.endDateField.Equals(value) != true)) {
                    this.endDateField = value;
                    this.RaisePropertyChanged("EndDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int EndTime {
            get {
                return this.endTimeField;
            }
            set {
                if ((this.endTimeField.Equals(value) != true)) {
                    this.endTimeField = value;
                    this.RaisePropertyChanged("EndTime");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal HoursPerWeek {
            get {
                return this.hoursPerWeekField;
            }
            set {
                if ((this.hoursPerWeekField.Equals(value) != true)) {
                    this.hoursPerWeekField = value;
                    this.RaisePropertyChanged("HoursPerWeek");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public InstructionalMethodType InstructionalMethod {
            get {
                return this.instructionalMethodField;
            }
            set {
                if ((this.instructionalMethodField.Equals(value) != true)) {
                    this.instructionalMethodField = value;
                    this.RaisePropertyChanged("InstructionalMethod");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool MeetsOnFriday {
            get {
                return this.meetsOnFridayField;
            }
            set {
                if ((this.meetsOnFridayField.Equals(value) != true)) {
                    this.meetsOnFridayField = value;
                    this.RaisePropertyChanged("MeetsOnFriday");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool MeetsOnMonday {
            get {
                return this.meetsOnMondayField;
            }
            set {
                if ((this.meetsOnMondayField.Equals(value) != true)) {
                    this.meetsOnMondayField = value;
                    this.RaisePropertyChanged("MeetsOnMonday");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool MeetsOnSaturday {
            get {
                return this.meetsOnSaturdayField;
            }
            set {
                if ((this.meetsOnSaturdayField.Equals(value) != true)) {
                    this.meetsOnSaturdayField = value;
                    this.RaisePropertyChanged("MeetsOnSaturday");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool MeetsOnSunday {
            get {
                return this.meetsOnSundayField;
            }
            set {
                if ((this.meetsOnSundayField.Equals(value) != true)) {
                    this.meetsOnSundayField = value;
                    this.RaisePropertyChanged("MeetsOnSunday");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool MeetsOnThursday {
            get {
                return this.meetsOnThursdayField;
            }
            set {
                if ((this.meetsOnThursdayField.Equals(value) != true)) {
                    this.meetsOnThursdayField = value;
                    this.RaisePropertyChanged("MeetsOnThursday");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool MeetsOnTuesday {
            get {
                return this.meetsOnTuesdayField;
            }
            set {
                if ((this.meetsOnTuesdayField.Equals(value) != true)) {
                    this.meetsOnTuesdayField = value;
                    this.RaisePropertyChanged("MeetsOnTuesday");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool MeetsOnWednesday {
            get {
                return this.meetsOnWednesdayField;
            }
            set {
                if ((this.meetsOnWednesdayField.Equals(value) != true)) {
                    this.meetsOnWednesdayField = value;
                    this.RaisePropertyChanged("MeetsOnWednesday");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Room {
            get {
                return this.roomField;
            }
            set {
                if ((object.ReferenceEquals(this.roomField, value) != true)) {
                    this.roomField = value;
                    this.RaisePropertyChanged("Room");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SectionMeetingID {
            get {
                return this.sectionMeetingIDField;
            }
            set {
                if ((object.ReferenceEquals(this.sectionMeetingIDField, value) != true)) {
                    this.sectionMeetingIDField = value;
                    this.RaisePropertyChanged("SectionMeetingID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal TotalHours {
            get {
                return this.totalHoursField;
            }
            set {
                if ((this.totalHoursField.Equals(value) != true)) {
                    this.totalHoursField = value;
                    this.RaisePropertyChanged("TotalHours");
                }
            }
        }

        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        protected void RaisePropertyChanged(string propertyName)
        {
            System.ComponentModel.PropertyChangedEventHandler changed = PropertyChanged;
            if ((changed != null))
            {
                changed(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="SectionRequirement", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public class SectionRequirement : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string categoryField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string codeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string commentField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string descriptionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string notesField;
        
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
        public string Category {
            get {
                return this.categoryField;
            }
            set {
                if ((object.ReferenceEquals(this.categoryField, value) != true)) {
                    this.categoryField = value;
                    this.RaisePropertyChanged("Category");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Code {
            get {
                return this.codeField;
            }
            set {
                if ((object.ReferenceEquals(this.codeField, value) != true)) {
                    this.codeField = value;
                    this.RaisePropertyChanged("Code");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Comment {
            get {
                return this.commentField;
            }
            set {
                if ((object.ReferenceEquals(this.commentField, value) != true)) {
                    this.commentField = value;
                    this.RaisePropertyChanged("Comment");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Description {
            get {
                return this.descriptionField;
            }
            set {
                if ((object.ReferenceEquals(this.descriptionField, value) != true)) {
                    this.descriptionField = value;
                    this.RaisePropertyChanged("Description");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Notes {
            get {
                return this.notesField;
            }
            set {
                if ((object.ReferenceEquals(this.notesField, value) != true)) {
                    this.notesField = value;
                    this.RaisePropertyChanged("Notes");
                }
            }
        }

        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        protected void RaisePropertyChanged(string propertyName)
        {
            System.ComponentModel.PropertyChangedEventHandler changed = PropertyChanged;
            if ((changed != null))
            {
                changed(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Syllabus", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public class Syllabus : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {

        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Catalog catalogField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string contentAndTopicsField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool contentAndTopicsExistsField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string courseIDField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string descriptionField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool descriptionExistsField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string goalsAndObjectivesField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool goalsAndObjectivesExistsField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool isTaughtFallField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool isTaughtOnlineField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool isTaughtSpringField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool isTaughtSummerField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool isTaughtWinterField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string requirementsField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool requirementsExistsField;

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
        public Catalog Catalog {
            get {
                return this.catalogField;
            }
            set {
                if ((object.ReferenceEquals(this.catalogField, value) != true)) {
                    this.catalogField = value;
                    this.RaisePropertyChanged("Catalog");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ContentAndTopics {
            get {
                return this.contentAndTopicsField;
            }
            set {
                if ((object.ReferenceEquals(this.contentAndTopicsField, value) != true)) {
                    this.contentAndTopicsField = value;
                    this.RaisePropertyChanged("ContentAndTopics");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool ContentAndTopicsExists {
            get {
                return this.contentAndTopicsExistsField;
            }
            set {
                if ((this.contentAndTopicsExistsField.Equals(value) != true)) {
                    this.contentAndTopicsExistsField = value;
                    this.RaisePropertyChanged("ContentAndTopicsExists");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CourseID {
            get {
                return this.courseIDField;
            }
            set {
                if ((object.ReferenceEquals(this.courseIDField, value) != true)) {
                    this.courseIDField = value;
                    this.RaisePropertyChanged("CourseID");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Description {
            get {
                return this.descriptionField;
            }
            set {
                if ((object.ReferenceEquals(this.descriptionField, value) != true)) {
                    this.descriptionField = value;
                    this.RaisePropertyChanged("Description");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool DescriptionExists {
            get {
                return this.descriptionExistsField;
            }
            set {
                if ((this.descriptionExistsField.Equals(value) != true)) {
                    this.descriptionExistsField = value;
                    this.RaisePropertyChanged("DescriptionExists");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string GoalsAndObjectives {
            get {
                return this.goalsAndObjectivesField;
            }
            set {
                if ((object.ReferenceEquals(this.goalsAndObjectivesField, value) != true)) {
                    this.goalsAndObjectivesField = value;
                    this.RaisePropertyChanged("GoalsAndObjectives");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool GoalsAndObjectivesExists {
            get {
                return this.goalsAndObjectivesExistsField;
            }
            set {
                if ((this.goalsAndObjectivesExistsField.Equals(value) != true)) {
                    this.goalsAndObjectivesExistsField = value;
                    this.RaisePropertyChanged("GoalsAndObjectivesExists");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsTaughtFall {
            get {
                return this.isTaughtFallField;
            }
            set {
                if ((this.isTaughtFallField.Equals(value) != true)) {
                    this.isTaughtFallField = value;
                    this.RaisePropertyChanged("IsTaughtFall");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsTaughtOnline {
            get {
                return this.isTaughtOnlineField;
            }
            set {
                if ((this.isTaughtOnlineField.Equals(value) != true)) {
                    this.isTaughtOnlineField = value;
                    this.RaisePropertyChanged("IsTaughtOnline");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsTaughtSpring {
            get {
                return this.isTaughtSpringField;
            }
            set {
                if ((this.isTaughtSpringField.Equals(value) != true)) {
                    this.isTaughtSpringField = value;
                    this.RaisePropertyChanged("IsTaughtSpring");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsTaughtSummer {
            get {
                return this.isTaughtSummerField;
            }
            set {
                if ((this.isTaughtSummerField.Equals(value) != true)) {
                    this.isTaughtSummerField = value;
                    this.RaisePropertyChanged("IsTaughtSummer");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsTaughtWinter {
            get {
                return this.isTaughtWinterField;
            }
            set {
                if ((this.isTaughtWinterField.Equals(value) != true)) {
                    this.isTaughtWinterField = value;
                    this.RaisePropertyChanged("IsTaughtWinter");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Requirements {
            get {
                return this.requirementsField;
            }
            set {
                if ((object.ReferenceEquals(this.requirementsField, value) != true)) {
                    this.requirementsField = value;
                    this.RaisePropertyChanged("Requirements");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool RequirementsExists {
            get {
                return this.requirementsExistsField;
            }
            set {
                if ((this.requirementsExistsField.Equals(value) != true)) {
                    this.requirementsExistsField = value;
                    this.RaisePropertyChanged("RequirementsExists");
                }
            }
        }

        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;

        protected void RaisePropertyChanged(string propertyName)
        {
            System.ComponentModel.PropertyChangedEventHandler changed = PropertyChanged;
            if ((changed != null))
            {
                changed(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
