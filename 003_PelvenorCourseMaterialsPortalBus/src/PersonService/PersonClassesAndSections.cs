namespace Pelvenor.CourseMaterialsPortal.Business.PersonService {
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonClass", Namespace="http://schemas.pelvenor.example/Registration/v6")]
    [System.SerializableAttribute()]
    public class PersonClass : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Pelvenor.CourseMaterialsPortal.Business.PersonService.AcademicSession AcademicSessionField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool CanRegisterForWaitlistedClassField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string ClassIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Pelvenor.CourseMaterialsPortal.Business.PersonService.Section ClassSectionField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Pelvenor.CourseMaterialsPortal.Business.PersonService.CourseRepeatType CourseRepeatTypeField;
        
        [System.Runtime.Serialization.OptionalField()]
        private System.Nullable<decimal> CreditField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string ForCreditOrAuditField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string GradeField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string GradeTypeCodeField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string INumberField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string MidTermGradeField;
        
        [System.Runtime.Serialization.OptionalField()]
        private System.Nullable<bool> ParticipatedInClassField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Pelvenor.CourseMaterialsPortal.Business.PersonService.PersonClassStatus StatusField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Pelvenor.CourseMaterialsPortal.Business.PersonService.PersonSubstituteCourse SubstituteCourseField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string TemporaryGradeField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string TemporaryMidTermGradeField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Pelvenor.CourseMaterialsPortal.Business.PersonService.PersonTransferClass TransferCourseField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string WaitlistMessageField;
        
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
        public Pelvenor.CourseMaterialsPortal.Business.PersonService.AcademicSession AcademicSession {
            get {
                return this.AcademicSessionField;
            }
            set {
                if ((object.ReferenceEquals(this.AcademicSessionField, value) != true)) {
                    this.AcademicSessionField = value;
                    this.RaisePropertyChanged("AcademicSession");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool CanRegisterForWaitlistedClass {
            get {
                return this.CanRegisterForWaitlistedClassField;
            }
            set {
                if ((this.CanRegisterForWaitlistedClassField.Equals(value) != true)) {
                    this.CanRegisterForWaitlistedClassField = value;
                    this.RaisePropertyChanged("CanRegisterForWaitlistedClass");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ClassID {
            get {
                return this.ClassIDField;
            }
            set {
                if ((object.ReferenceEquals(this.ClassIDField, value) != true)) {
                    this.ClassIDField = value;
                    this.RaisePropertyChanged("ClassID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Pelvenor.CourseMaterialsPortal.Business.PersonService.Section ClassSection {
            get {
                return this.ClassSectionField;
            }
            set {
                if ((object.ReferenceEquals(this.ClassSectionField, value) != true)) {
                    this.ClassSectionField = value;
                    this.RaisePropertyChanged("ClassSection");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Pelvenor.CourseMaterialsPortal.Business.PersonService.CourseRepeatType CourseRepeatType {
            get {
                return this.CourseRepeatTypeField;
            }
            set {
                if ((this.CourseRepeatTypeField.Equals(value) != true)) {
                    this.CourseRepeatTypeField = value;
                    this.RaisePropertyChanged("CourseRepeatType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<decimal> Credit {
            get {
                return this.CreditField;
            }
            set {
                if ((this.CreditField.Equals(value) != true)) {
                    this.CreditField = value;
                    this.RaisePropertyChanged("Credit");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ForCreditOrAudit {
            get {
                return this.ForCreditOrAuditField;
            }
            set {
                if ((object.ReferenceEquals(this.ForCreditOrAuditField, value) != true)) {
                    this.ForCreditOrAuditField = value;
                    this.RaisePropertyChanged("ForCreditOrAudit");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Grade {
            get {
                return this.GradeField;
            }
            set {
                if ((object.ReferenceEquals(this.GradeField, value) != true)) {
                    this.GradeField = value;
                    this.RaisePropertyChanged("Grade");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string GradeTypeCode {
            get {
                return this.GradeTypeCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.GradeTypeCodeField, value) != true)) {
                    this.GradeTypeCodeField = value;
                    this.RaisePropertyChanged("GradeTypeCode");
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
        public string MidTermGrade {
            get {
                return this.MidTermGradeField;
            }
            set {
                if ((object.ReferenceEquals(this.MidTermGradeField, value) != true)) {
                    this.MidTermGradeField = value;
                    this.RaisePropertyChanged("MidTermGrade");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<bool> ParticipatedInClass {
            get {
                return this.ParticipatedInClassField;
            }
            set {
                if ((this.ParticipatedInClassField.Equals(value) != true)) {
                    this.ParticipatedInClassField = value;
                    this.RaisePropertyChanged("ParticipatedInClass");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Pelvenor.CourseMaterialsPortal.Business.PersonService.PersonClassStatus Status {
            get {
                return this.StatusField;
            }
            set {
                if ((this.StatusField.Equals(value) != true)) {
                    this.StatusField = value;
                    this.RaisePropertyChanged("Status");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Pelvenor.CourseMaterialsPortal.Business.PersonService.PersonSubstituteCourse SubstituteCourse {
            get {
                return this.SubstituteCourseField;
            }
            set {
                if ((object.ReferenceEquals(this.SubstituteCourseField, value) != true)) {
                    this.SubstituteCourseField = value;
                    this.RaisePropertyChanged("SubstituteCourse");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string TemporaryGrade {
            get {
                return this.TemporaryGradeField;
            }
            set {
                if ((object.ReferenceEquals(this.TemporaryGradeField, value) != true)) {
                    this.TemporaryGradeField = value;
                    this.RaisePropertyChanged("TemporaryGrade");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string TemporaryMidTermGrade {
            get {
                return this.TemporaryMidTermGradeField;
            }
            set {
                if ((object.ReferenceEquals(this.TemporaryMidTermGradeField, value) != true)) {
                    this.TemporaryMidTermGradeField = value;
                    this.RaisePropertyChanged("TemporaryMidTermGrade");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Pelvenor.CourseMaterialsPortal.Business.PersonService.PersonTransferClass TransferCourse {
            get {
                return this.TransferCourseField;
            }
            set {
                if ((object.ReferenceEquals(this.TransferCourseField, value) != true)) {
                    this.TransferCourseField = value;
                    this.RaisePropertyChanged("TransferCourse");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string WaitlistMessage {
            get {
                return this.WaitlistMessageField;
            }
            set {
                if ((object.ReferenceEquals(this.WaitlistMessageField, value) != true)) {
                    this.WaitlistMessageField = value;
                    this.RaisePropertyChanged("WaitlistMessage");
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
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Section", Namespace="http://schemas.pelvenor.example/Registration/v6")]
    [System.SerializableAttribute()]
    public class Section : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalField()]
        private System.DateTime BeginDateField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string CommentsField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Pelvenor.CourseMaterialsPortal.Business.PersonService.Course CourseField;
        
        [System.Runtime.Serialization.OptionalField()]
        private decimal CreditHoursField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int CurrentEnrollmentField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int CurrentWaitlistedField;
        
        [System.Runtime.Serialization.OptionalField()]
        private System.DateTime EndDateField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string FeeCodeField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool HasMultipleInstructorsField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool HasNoRequirementsField;
        
        [System.Runtime.Serialization.OptionalField()]
        private System.Collections.Generic.List<Business.PersonService.SectionInstructionHours> InstructionHoursField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int InstructorIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string InstructorNameField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool IsEditableField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int MaximumEnrollmentField;
        
        [System.Runtime.Serialization.OptionalField()]
        private System.Collections.Generic.List<Business.PersonService.SectionMeeting> MeetingsField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int OfficialMaximumEnrollmentField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string OwnerCodeField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool PreventUpdateField;
        
        [System.Runtime.Serialization.OptionalField()]
        private System.Collections.Generic.List<Business.PersonService.SectionRequirement> RequirementsField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string SectionIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string SectionNumberField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Pelvenor.CourseMaterialsPortal.Business.PersonService.Session SessionField;
        
        [System.Runtime.Serialization.OptionalField()]
        private bool ShowOnWebField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Pelvenor.CourseMaterialsPortal.Business.PersonService.SectionStatusType StatusField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Pelvenor.CourseMaterialsPortal.Business.PersonService.SubSession SubSessionField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string TitleField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Pelvenor.CourseMaterialsPortal.Business.PersonService.SectionType TypeField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int WaitlistMaximumField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int YearField;
        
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
                return this.BeginDateField;
            }
            set {
                if ((this.BeginDateField.Equals(value) != true)) {
                    this.BeginDateField = value;
                    this.RaisePropertyChanged("BeginDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Comments {
            get {
                return this.CommentsField;
            }
            set {
                if ((object.ReferenceEquals(this.CommentsField, value) != true)) {
                    this.CommentsField = value;
                    this.RaisePropertyChanged("Comments");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Pelvenor.CourseMaterialsPortal.Business.PersonService.Course Course {
            get {
                return this.CourseField;
            }
            set {
                if ((object.ReferenceEquals(this.CourseField, value) != true)) {
                    this.CourseField = value;
                    this.RaisePropertyChanged("Course");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal CreditHours {
            get {
                return this.CreditHoursField;
            }
            set {
                if ((this.CreditHoursField.Equals(value) != true)) {
                    this.CreditHoursField = value;
                    this.RaisePropertyChanged("CreditHours");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CurrentEnrollment {
            get {
                return this.CurrentEnrollmentField;
            }
            set {
                if ((this.CurrentEnrollmentField.Equals(value) != true)) {
                    this.CurrentEnrollmentField = value;
                    this.RaisePropertyChanged("CurrentEnrollment");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CurrentWaitlisted {
            get {
                return this.CurrentWaitlistedField;
            }
            set {
                if ((this.CurrentWaitlistedField.Equals(value) != true)) {
                    this.CurrentWaitlistedField = value;
                    this.RaisePropertyChanged("CurrentWaitlisted");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime EndDate {
            get {
                return this.EndDateField;
            }
            set {
                if ((this.EndDateField.Equals(value) != true)) {
                    this.EndDateField = value;
                    this.RaisePropertyChanged("EndDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string FeeCode {
            get {
                return this.FeeCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.FeeCodeField, value) != true)) {
                    this.FeeCodeField = value;
                    this.RaisePropertyChanged("FeeCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool HasMultipleInstructors {
            get {
                return this.HasMultipleInstructorsField;
            }
            set {
                if ((this.HasMultipleInstructorsField.Equals(value) != true)) {
                    this.HasMultipleInstructorsField = value;
                    this.RaisePropertyChanged("HasMultipleInstructors");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool HasNoRequirements {
            get {
                return this.HasNoRequirementsField;
            }
            set {
                if ((this.HasNoRequirementsField.Equals(value) != true)) {
                    this.HasNoRequirementsField = value;
                    this.RaisePropertyChanged("HasNoRequirements");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Collections.Generic.List<Business.PersonService.SectionInstructionHours> InstructionHours {
            get {
                return this.InstructionHoursField;
            }
            set {
                if ((object.ReferenceEquals(this.InstructionHoursField, value) != true)) {
                    this.InstructionHoursField = value;
                    this.RaisePropertyChanged("InstructionHours");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int InstructorID {
            get {
                return this.InstructorIDField;
            }
            set {
                if ((this.InstructorIDField.Equals(value) != true)) {
                    this.InstructorIDField = value;
                    this.RaisePropertyChanged("InstructorID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string InstructorName {
            get {
                return this.InstructorNameField;
            }
            set {
                if ((object.ReferenceEquals(this.InstructorNameField, value) != true)) {
                    this.InstructorNameField = value;
                    this.RaisePropertyChanged("InstructorName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsEditable {
            get {
                return this.IsEditableField;
            }
            set {
                if ((this.IsEditableField.Equals(value) != true)) {
                    this.IsEditableField = value;
                    this.RaisePropertyChanged("IsEditable");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int MaximumEnrollment {
            get {
                return this.MaximumEnrollmentField;
            }
            set {
                if ((this.MaximumEnrollmentField.Equals(value) != true)) {
                    this.MaximumEnrollmentField = value;
                    this.RaisePropertyChanged("MaximumEnrollment");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Collections.Generic.List<Business.PersonService.SectionMeeting> Meetings {
            get {
                return this.MeetingsField;
            }
            set {
                if ((object.ReferenceEquals(this.MeetingsField, value) != true)) {
                    this.MeetingsField = value;
                    this.RaisePropertyChanged("Meetings");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int OfficialMaximumEnrollment {
            get {
                return this.OfficialMaximumEnrollmentField;
            }
            set {
                if ((this.OfficialMaximumEnrollmentField.Equals(value) != true)) {
                    this.OfficialMaximumEnrollmentField = value;
                    this.RaisePropertyChanged("OfficialMaximumEnrollment");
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
        public bool PreventUpdate {
            get {
                return this.PreventUpdateField;
            }
            set {
                if ((this.PreventUpdateField.Equals(value) != true)) {
                    this.PreventUpdateField = value;
                    this.RaisePropertyChanged("PreventUpdate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Collections.Generic.List<Business.PersonService.SectionRequirement> Requirements {
            get {
                return this.RequirementsField;
            }
            set {
                if ((object.ReferenceEquals(this.RequirementsField, value) != true)) {
                    this.RequirementsField = value;
                    this.RaisePropertyChanged("Requirements");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SectionID {
            get {
                return this.SectionIDField;
            }
            set {
                if ((object.ReferenceEquals(this.SectionIDField, value) != true)) {
                    this.SectionIDField = value;
                    this.RaisePropertyChanged("SectionID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SectionNumber {
            get {
                return this.SectionNumberField;
            }
            set {
                if ((object.ReferenceEquals(this.SectionNumberField, value) != true)) {
                    this.SectionNumberField = value;
                    this.RaisePropertyChanged("SectionNumber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Pelvenor.CourseMaterialsPortal.Business.PersonService.Session Session {
            get {
                return this.SessionField;
            }
            set {
                if ((this.SessionField.Equals(value) != true)) {
                    this.SessionField = value;
                    this.RaisePropertyChanged("Session");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool ShowOnWeb {
            get {
                return this.ShowOnWebField;
            }
            set {
                if ((this.ShowOnWebField.Equals(value) != true)) {
                    this.ShowOnWebField = value;
                    this.RaisePropertyChanged("ShowOnWeb");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Pelvenor.CourseMaterialsPortal.Business.PersonService.SectionStatusType Status {
            get {
                return this.StatusField;
            }
            set {
                if ((this.StatusField.Equals(value) != true)) {
                    this.StatusField = value;
                    this.RaisePropertyChanged("Status");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Pelvenor.CourseMaterialsPortal.Business.PersonService.SubSession SubSession {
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
        public Pelvenor.CourseMaterialsPortal.Business.PersonService.SectionType Type {
            get {
                return this.TypeField;
            }
            set {
                if ((this.TypeField.Equals(value) != true)) {
                    this.TypeField = value;
                    this.RaisePropertyChanged("Type");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int WaitlistMaximum {
            get {
                return this.WaitlistMaximumField;
            }
            set {
                if ((this.WaitlistMaximumField.Equals(value) != true)) {
                    this.WaitlistMaximumField = value;
                    this.RaisePropertyChanged("WaitlistMaximum");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int Year {
            get {
                return this.YearField;
            }
            set {
                if ((this.YearField.Equals(value) != true)) {
                    this.YearField = value;
                    this.RaisePropertyChanged("Year");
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
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonSubstituteCourse", Namespace="http://schemas.pelvenor.example/Registration/v6")]
    [System.SerializableAttribute()]
    public class PersonSubstituteCourse : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string INumberField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string SubstitutedForCatalogCodeField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string SubstitutedForCourseNumberField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string TakenCatalogCodeField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string TakenClassIdField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string TakenCourseNumberField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string TakenSessionCodeField;
        
        [System.Runtime.Serialization.OptionalField()]
        private int TakenYearField;
        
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
        public string SubstitutedForCatalogCode {
            get {
                return this.SubstitutedForCatalogCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.SubstitutedForCatalogCodeField, value) != true)) {
                    this.SubstitutedForCatalogCodeField = value;
                    this.RaisePropertyChanged("SubstitutedForCatalogCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SubstitutedForCourseNumber {
            get {
                return this.SubstitutedForCourseNumberField;
            }
            set {
                if ((object.ReferenceEquals(this.SubstitutedForCourseNumberField, value) != true)) {
                    this.SubstitutedForCourseNumberField = value;
                    this.RaisePropertyChanged("SubstitutedForCourseNumber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string TakenCatalogCode {
            get {
                return this.TakenCatalogCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.TakenCatalogCodeField, value) != true)) {
                    this.TakenCatalogCodeField = value;
                    this.RaisePropertyChanged("TakenCatalogCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string TakenClassId {
            get {
                return this.TakenClassIdField;
            }
            set {
                if ((object.ReferenceEquals(this.TakenClassIdField, value) != true)) {
                    this.TakenClassIdField = value;
                    this.RaisePropertyChanged("TakenClassId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string TakenCourseNumber {
            get {
                return this.TakenCourseNumberField;
            }
            set {
                if ((object.ReferenceEquals(this.TakenCourseNumberField, value) != true)) {
                    this.TakenCourseNumberField = value;
                    this.RaisePropertyChanged("TakenCourseNumber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string TakenSessionCode {
            get {
                return this.TakenSessionCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.TakenSessionCodeField, value) != true)) {
                    this.TakenSessionCodeField = value;
                    this.RaisePropertyChanged("TakenSessionCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TakenYear {
            get {
                return this.TakenYearField;
            }
            set {
                if ((this.TakenYearField.Equals(value) != true)) {
                    this.TakenYearField = value;
                    this.RaisePropertyChanged("TakenYear");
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
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PersonTransferClass", Namespace="http://schemas.pelvenor.example/Registration/v6")]
    [System.SerializableAttribute()]
    public class PersonTransferClass : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string ClassIDField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Pelvenor.CourseMaterialsPortal.Business.PersonService.Course CourseField;
        
        [System.Runtime.Serialization.OptionalField()]
        private System.Nullable<decimal> CreditField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string GradeField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string GradeTypeCodeField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string INumberField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string SessionCodeField;
        
        [System.Runtime.Serialization.OptionalField()]
        private Pelvenor.CourseMaterialsPortal.Business.PersonService.PersonClassStatus StatusField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string TransferringInstituitonCourseNumberField;
        
        [System.Runtime.Serialization.OptionalField()]
        private string TransferringInstitutionCourseTitleField;
        
        [System.Runtime.Serialization.OptionalField()]
        private System.Nullable<int> YearField;
        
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
        public string ClassID {
            get {
                return this.ClassIDField;
            }
            set {
                if ((object.ReferenceEquals(this.ClassIDField, value) != true)) {
                    this.ClassIDField = value;
                    this.RaisePropertyChanged("ClassID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Pelvenor.CourseMaterialsPortal.Business.PersonService.Course Course {
            get {
                return this.CourseField;
            }
            set {
                if ((object.ReferenceEquals(this.CourseField, value) != true)) {
                    this.CourseField = value;
                    this.RaisePropertyChanged("Course");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<decimal> Credit {
            get {
                return this.CreditField;
            }
            set {
                if ((this.CreditField.Equals(value) != true)) {
                    this.CreditField = value;
                    this.RaisePropertyChanged("Credit");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Grade {
            get {
                return this.GradeField;
            }
            set {
                if ((object.ReferenceEquals(this.GradeField, value) != true)) {
                    this.GradeField = value;
                    this.RaisePropertyChanged("Grade");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string GradeTypeCode {
            get {
                return this.GradeTypeCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.GradeTypeCodeField, value) != true)) {
                    this.GradeTypeCodeField = value;
                    this.RaisePropertyChanged("GradeTypeCode");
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
        public string SessionCode {
            get {
                return this.SessionCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.SessionCodeField, value) != true)) {
                    this.SessionCodeField = value;
                    this.RaisePropertyChanged("SessionCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Pelvenor.CourseMaterialsPortal.Business.PersonService.PersonClassStatus Status {
            get {
                return this.StatusField;
            }
            set {
                if ((this.StatusField.Equals(value) != true)) {
                    this.StatusField = value;
                    this.RaisePropertyChanged("Status");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string TransferringInstituitonCourseNumber {
            get {
                return this.TransferringInstituitonCourseNumberField;
            }
            set {
                if ((object.ReferenceEquals(this.TransferringInstituitonCourseNumberField, value) != true)) {
                    this.TransferringInstituitonCourseNumberField = value;
                    this.RaisePropertyChanged("TransferringInstituitonCourseNumber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string TransferringInstitutionCourseTitle {
            get {
                return this.TransferringInstitutionCourseTitleField;
            }
            set {
                if ((object.ReferenceEquals(this.TransferringInstitutionCourseTitleField, value) != true)) {
                    this.TransferringInstitutionCourseTitleField = value;
                    this.RaisePropertyChanged("TransferringInstitutionCourseTitle");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<int> Year {
            get {
                return this.YearField;
            }
            set {
                if ((this.YearField.Equals(value) != true)) {
                    this.YearField = value;
                    this.RaisePropertyChanged("Year");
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
