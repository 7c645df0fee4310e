namespace Pelvenor.CourseMaterialsPortal.Business.PersonService {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="AcademicSummary", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class AcademicSummary : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private AcademicSession AcademicSessionField;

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
        private System.Collections.Generic.List<Degree> DegreesField;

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
        private System.Nullable<decimal> MaxAllowableCreditsPerSemesterField;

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
        private decimal SemesterCumGpaField;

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
        public AcademicSession AcademicSession {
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
        public System.Collections.Generic.List<Degree> Degrees {
            get {
                return this.DegreesField;
            }
            set {
                if ((object.ReferenceEquals(this.DegreesField, value) != true)) {
                    this.DegreesField = value;
                    this.RaisePropertyChanged("Degrees");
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
                if ((this.ExpectedGraduationSessionField.Equals(value) != true)) {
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
                if ((this.FirstAttendedSessionField.Equals(value) != true)) {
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
                if ((this.LastAttendedSessionField.Equals(value) != true)) {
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
        public System.Nullable<decimal> MaxAllowableCreditsPerSemester {
            get {
                return this.MaxAllowableCreditsPerSemesterField;
            }
            set {
                if ((this.MaxAllowableCreditsPerSemesterField.Equals(value) != true)) {
                    this.MaxAllowableCreditsPerSemesterField = value;
                    this.RaisePropertyChanged("MaxAllowableCreditsPerSemester");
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
                if ((this.PermanentExpectedSessionField.Equals(value) != true)) {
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
        public decimal SemesterCumGpa {
            get {
                return this.SemesterCumGpaField;
            }
            set {
                if ((this.SemesterCumGpaField.Equals(value) != true)) {
                    this.SemesterCumGpaField = value;
                    this.RaisePropertyChanged("SemesterCumGpa");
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
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="AcademicSession", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class AcademicSession : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> BeginDateField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Catalog CatalogField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DescriptionField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> EndDateField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> FinalGradeEntryEndDateField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> FinalGradeEntryStartDateField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> LastAddDateField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> LastDropDateField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> LastWithdrawDateField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> MidTermGradeEntryEndDateField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> MidTermGradeEntryStartDateField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> RegistrarRegistrationStartDateField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> RegistrationEndDateField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> RegistrationStartDateField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> ScheduleDisplayDateField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Session SessionField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SessionCodeField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SessionNumberField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int WeeksField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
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
        public System.Nullable<System.DateTime> BeginDate {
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
        public Catalog Catalog {
            get {
                return this.CatalogField;
            }
            set {
                if ((object.ReferenceEquals(this.CatalogField, value) != true)) {
                    this.CatalogField = value;
                    this.RaisePropertyChanged("Catalog");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Description {
            get {
                return this.DescriptionField;
            }
            set {
                if ((object.ReferenceEquals(this.DescriptionField, value) != true)) {
                    this.DescriptionField = value;
                    this.RaisePropertyChanged("Description");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> EndDate {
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
        public System.Nullable<System.DateTime> FinalGradeEntryEndDate {
            get {
                return this.FinalGradeEntryEndDateField;
            }
            set {
                if ((this.FinalGradeEntryEndDateField.Equals(value) != true)) {
                    this.FinalGradeEntryEndDateField = value;
                    this.RaisePropertyChanged("FinalGradeEntryEndDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> FinalGradeEntryStartDate {
            get {
                return this.FinalGradeEntryStartDateField;
            }
            set {
                if ((this.FinalGradeEntryStartDateField.Equals(value) != true)) {
                    this.FinalGradeEntryStartDateField = value;
                    this.RaisePropertyChanged("FinalGradeEntryStartDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> LastAddDate {
            get {
                return this.LastAddDateField;
            }
            set {
                if ((this.LastAddDateField.Equals(value) != true)) {
                    this.LastAddDateField = value;
                    this.RaisePropertyChanged("LastAddDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> LastDropDate {
            get {
                return this.LastDropDateField;
            }
            set {
                if ((this.LastDropDateField.Equals(value) != true)) {
                    this.LastDropDateField = value;
                    this.RaisePropertyChanged("LastDropDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> LastWithdrawDate {
            get {
                return this.LastWithdrawDateField;
            }
            set {
                if ((this.LastWithdrawDateField.Equals(value) != true)) {
                    this.LastWithdrawDateField = value;
                    this.RaisePropertyChanged("LastWithdrawDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> MidTermGradeEntryEndDate {
            get {
                return this.MidTermGradeEntryEndDateField;
            }
            set {
                if ((this.MidTermGradeEntryEndDateField.Equals(value) != true)) {
                    this.MidTermGradeEntryEndDateField = value;
                    this.RaisePropertyChanged("MidTermGradeEntryEndDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> MidTermGradeEntryStartDate {
            get {
                return this.MidTermGradeEntryStartDateField;
            }
            set {
                if ((this.MidTermGradeEntryStartDateField.Equals(value) != true)) {
                    this.MidTermGradeEntryStartDateField = value;
                    this.RaisePropertyChanged("MidTermGradeEntryStartDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> RegistrarRegistrationStartDate {
            get {
                return this.RegistrarRegistrationStartDateField;
            }
            set {
                if ((this.RegistrarRegistrationStartDateField.Equals(value) != true)) {
                    this.RegistrarRegistrationStartDateField = value;
                    this.RaisePropertyChanged("RegistrarRegistrationStartDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> RegistrationEndDate {
            get {
                return this.RegistrationEndDateField;
            }
            set {
                if ((this.RegistrationEndDateField.Equals(value) != true)) {
                    this.RegistrationEndDateField = value;
                    this.RaisePropertyChanged("RegistrationEndDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> RegistrationStartDate {
            get {
                return this.RegistrationStartDateField;
            }
            set {
                if ((this.RegistrationStartDateField.Equals(value) != true)) {
                    this.RegistrationStartDateField = value;
                    this.RaisePropertyChanged("RegistrationStartDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> ScheduleDisplayDate {
            get {
                return this.ScheduleDisplayDateField;
            }
            set {
                if ((this.ScheduleDisplayDateField.Equals(value) != true)) {
                    this.ScheduleDisplayDateField = value;
                    this.RaisePropertyChanged("ScheduleDisplayDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Session Session {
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
        public int SessionNumber {
            get {
                return this.SessionNumberField;
            }
            set {
                if ((this.SessionNumberField.Equals(value) != true)) {
                    this.SessionNumberField = value;
                    this.RaisePropertyChanged("SessionNumber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int Weeks {
            get {
                return this.WeeksField;
            }
            set {
                if ((this.WeeksField.Equals(value) != true)) {
                    this.WeeksField = value;
                    this.RaisePropertyChanged("Weeks");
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
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Catalog", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    public partial class Catalog : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CatalogCodeField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DescriptionField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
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
        public string CatalogCode {
            get {
                return this.CatalogCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.CatalogCodeField, value) != true)) {
                    this.CatalogCodeField = value;
                    this.RaisePropertyChanged("CatalogCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Description {
            get {
                return this.DescriptionField;
            }
            set {
                if ((object.ReferenceEquals(this.DescriptionField, value) != true)) {
                    this.DescriptionField = value;
                    this.RaisePropertyChanged("Description");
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
}
