namespace Pelvenor.CourseMaterialsPortal.Business.RegistrationService {
    
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Enrollment", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    [System.SerializableAttribute()]
    public class Enrollment : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code academicStandingField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> academicStandingDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> admitDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code admitSessionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code admitStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int admitYearField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string advisorINumberField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string advisorNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string billingTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code catalogField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code cluster1Field;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code cluster2Field;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code cluster3Field;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code clusterCatalogField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code cohortField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code concentration1Field;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code concentration2Field;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code currentProgramEnrollmentStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> declareDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code deferredSessionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int deferredYearField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code degreeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> degreeGrantedDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code degreeGrantedSessionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int degreeGrantedYearField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> enrollmentDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code entranceTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool hasRestrictedScheduleField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string iNumberField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool isEligibleForVeteransBenefitsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> leaveDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string leaveReasonField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code majorField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code major2Field;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code major2CatalogField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code majorCatalogField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int maximumHoursRegisterField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int minimumHoursRegisterField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code minor1Field;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code minor1CatalogField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code minor2Field;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code minor2CatalogField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code planGraduationSessionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int planGraduationYearField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string residentStateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code schoolClassField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code subprogramField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> tempAdmitDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code tempAdmitSessionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int tempAdmitYearField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string tempBillingTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code tempCatalogField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code tempCohortField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code tempConcentration1Field;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> tempDeclareDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code tempDegreeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code tempMajorField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int tempMaximumHoursRegisterField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code tempPlanGraduationSessionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int tempPlanGraduationYearField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code tempSchoolClassField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code tempSubprogramField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code tempTrackField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string toAlumniField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> toAlumniDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code trackField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code traditionalSubprogramField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code traditionalSubprogramSessionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int traditionalSubprogramYearField;
        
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
        public Code AcademicStanding {
            get {
                return this.academicStandingField;
            }
            set {
                if ((object.ReferenceEquals(this.academicStandingField, value) != true)) {
                    this.academicStandingField = value;
                    this.RaisePropertyChanged("AcademicStanding");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> AcademicStandingDate {
            get {
                return this.academicStandingDateField;
            }
            set {
                if ((this.academicStandingDateField.Equals(value) != true)) {
                    this.academicStandingDateField = value;
                    this.RaisePropertyChanged("AcademicStandingDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> AdmitDate {
            get {
                return this.admitDateField;
            }
            set {
                if ((this.admitDateField.Equals(value) != true)) {
                    this.admitDateField = value;
                    this.RaisePropertyChanged("AdmitDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code AdmitSession {
            get {
                return this.admitSessionField;
            }
            set {
                if ((object.ReferenceEquals(this.admitSessionField, value) != true)) {
                    this.admitSessionField = value;
                    this.RaisePropertyChanged("AdmitSession");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code AdmitStatus {
            get {
                return this.admitStatusField;
            }
            set {
                if ((object.ReferenceEquals(this.admitStatusField, value) != true)) {
                    this.admitStatusField = value;
                    this.RaisePropertyChanged("AdmitStatus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int AdmitYear {
            get {
                return this.admitYearField;
            }
            set {
                if ((this.admitYearField.Equals(value) != true)) {
                    this.admitYearField = value;
                    this.RaisePropertyChanged("AdmitYear");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AdvisorINumber {
            get {
                return this.advisorINumberField;
            }
            set {
                if ((object.ReferenceEquals(this.advisorINumberField, value) != true)) {
                    this.advisorINumberField = value;
                    this.RaisePropertyChanged("AdvisorINumber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AdvisorName {
            get {
                return this.advisorNameField;
            }
            set {
                if ((object.ReferenceEquals(this.advisorNameField, value) != true)) {
                    this.advisorNameField = value;
                    this.RaisePropertyChanged("AdvisorName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string BillingType {
            get {
                return this.billingTypeField;
            }
            set {
                if ((object.ReferenceEquals(this.billingTypeField, value) != true)) {
                    this.billingTypeField = value;
                    this.RaisePropertyChanged("BillingType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code Catalog {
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
        public Code Cluster1 {
            get {
                return this.cluster1Field;
            }
            set {
                if ((object.ReferenceEquals(this.cluster1Field, value) != true)) {
                    this.cluster1Field = value;
                    this.RaisePropertyChanged("Cluster1");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code Cluster2 {
            get {
                return this.cluster2Field;
            }
            set {
                if ((object.ReferenceEquals(this.cluster2Field, value) != true)) {
                    this.cluster2Field = value;
                    this.RaisePropertyChanged("Cluster2");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code Cluster3 {
            get {
                return this.cluster3Field;
            }
            set {
                if ((object.ReferenceEquals(this.cluster3Field, value) != true)) {
                    this.cluster3Field = value;
                    this.RaisePropertyChanged("Cluster3");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code ClusterCatalog {
            get {
                return this.clusterCatalogField;
            }
            set {
                if ((object.ReferenceEquals(this.clusterCatalogField, value) != true)) {
                    this.clusterCatalogField = value;
                    this.RaisePropertyChanged("ClusterCatalog");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code Cohort {
            get {
                return this.cohortField;
            }
            set {
                if ((object.ReferenceEquals(this.cohortField, value) != true)) {
                    this.cohortField = value;
                    this.RaisePropertyChanged("Cohort");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code Concentration1 {
            get {
                return this.concentration1Field;
            }
            set {
                if ((object.ReferenceEquals(this.concentration1Field, value) != true)) {
                    this.concentration1Field = value;
                    this.RaisePropertyChanged("Concentration1");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code Concentration2 {
            get {
                return this.concentration2Field;
            }
            set {
                if ((object.ReferenceEquals(this.concentration2Field, value) != true)) {
                    this.concentration2Field = value;
                    this.RaisePropertyChanged("Concentration2");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code CurrentProgramEnrollmentStatus {
            get {
                return this.currentProgramEnrollmentStatusField;
            }
            set {
                if ((object.ReferenceEquals(this.currentProgramEnrollmentStatusField, value) != true)) {
                    this.currentProgramEnrollmentStatusField = value;
                    this.RaisePropertyChanged("CurrentProgramEnrollmentStatus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> DeclareDate {
            get {
                return this.declareDateField;
            }
            set {
                if ((this.declareDateField.Equals(value) != true)) {
                    this.declareDateField = value;
                    this.RaisePropertyChanged("DeclareDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code DeferredSession {
            get {
                return this.deferredSessionField;
            }
            set {
                if ((object.ReferenceEquals(this.deferredSessionField, value) != true)) {
                    this.deferredSessionField = value;
                    this.RaisePropertyChanged("DeferredSession");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DeferredYear {
            get {
                return this.deferredYearField;
            }
            set {
                if ((this.deferredYearField.Equals(value) != true)) {
                    this.deferredYearField = value;
                    this.RaisePropertyChanged("DeferredYear");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code Degree {
            get {
                return this.degreeField;
            }
            set {
                if ((object.ReferenceEquals(this.degreeField, value) != true)) {
                    this.degreeField = value;
                    this.RaisePropertyChanged("Degree");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> DegreeGrantedDate {
            get {
                return this.degreeGrantedDateField;
            }
            set {
                if ((this.degreeGrantedDateField.Equals(value) != true)) {
                    this.degreeGrantedDateField = value;
                    this.RaisePropertyChanged("DegreeGrantedDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code DegreeGrantedSession {
            get {
                return this.degreeGrantedSessionField;
            }
            set {
                if ((object.ReferenceEquals(this.degreeGrantedSessionField, value) != true)) {
                    this.degreeGrantedSessionField = value;
                    this.RaisePropertyChanged("DegreeGrantedSession");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DegreeGrantedYear {
            get {
                return this.degreeGrantedYearField;
            }
            set {
                if ((this.degreeGrantedYearField.Equals(value) != true)) {
                    this.degreeGrantedYearField = value;
                    this.RaisePropertyChanged("DegreeGrantedYear");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> EnrollmentDate {
            get {
                return this.enrollmentDateField;
            }
            set {
                if ((this.enrollmentDateField.Equals(value) != true)) {
                    this.enrollmentDateField = value;
                    this.RaisePropertyChanged("EnrollmentDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code EntranceType {
            get {
                return this.entranceTypeField;
            }
            set {
                if ((object.ReferenceEquals(this.entranceTypeField, value) != true)) {
                    this.entranceTypeField = value;
                    this.RaisePropertyChanged("EntranceType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool HasRestrictedSchedule {
            get {
                return this.hasRestrictedScheduleField;
            }
            set {
                if ((this.hasRestrictedScheduleField.Equals(value) != true)) {
                    this.hasRestrictedScheduleField = value;
                    this.RaisePropertyChanged("HasRestrictedSchedule");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string INumber {
            get {
                return this.iNumberField;
            }
            set {
                if ((object.ReferenceEquals(this.iNumberField, value) != true)) {
                    this.iNumberField = value;
                    this.RaisePropertyChanged("INumber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsEligibleForVeteransBenefits {
            get {
                return this.isEligibleForVeteransBenefitsField;
            }
            set {
                if ((this.isEligibleForVeteransBenefitsField.Equals(value) != true)) {
                    this.isEligibleForVeteransBenefitsField = value;
                    this.RaisePropertyChanged("IsEligibleForVeteransBenefits");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> LeaveDate {
            get {
                return this.leaveDateField;
            }
            set {
                if ((this.leaveDateField.Equals(value) != true)) {
                    this.leaveDateField = value;
                    this.RaisePropertyChanged("LeaveDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LeaveReason {
            get {
                return this.leaveReasonField;
            }
            set {
                if ((object.ReferenceEquals(this.leaveReasonField, value) != true)) {
                    this.leaveReasonField = value;
                    this.RaisePropertyChanged("LeaveReason");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code Major {
            get {
                return this.majorField;
            }
            set {
                if ((object.ReferenceEquals(this.majorField, value) != true)) {
                    this.majorField = value;
                    this.RaisePropertyChanged("Major");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code Major2 {
            get {
                return this.major2Field;
            }
            set {
                if ((object.ReferenceEquals(this.major2Field, value) != true)) {
                    this.major2Field = value;
                    this.RaisePropertyChanged("Major2");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code Major2Catalog {
            get {
                return this.major2CatalogField;
            }
            set {
                if ((object.ReferenceEquals(this.major2CatalogField, value) != true)) {
                    this.major2CatalogField = value;
                    this.RaisePropertyChanged("Major2Catalog");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code MajorCatalog {
            get {
                return this.majorCatalogField;
            }
            set {
                if ((object.ReferenceEquals(this.majorCatalogField, value) != true)) {
                    this.majorCatalogField = value;
                    this.RaisePropertyChanged("MajorCatalog");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int MaximumHoursRegister {
            get {
                return this.maximumHoursRegisterField;
            }
            set {
                if ((this.maximumHoursRegisterField.Equals(value) != true)) {
                    this.maximumHoursRegisterField = value;
                    this.RaisePropertyChanged("MaximumHoursRegister");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int MinimumHoursRegister {
            get {
                return this.minimumHoursRegisterField;
            }
            set {
                if ((this.minimumHoursRegisterField.Equals(value) != true)) {
                    this.minimumHoursRegisterField = value;
                    this.RaisePropertyChanged("MinimumHoursRegister");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code Minor1 {
            get {
                return this.minor1Field;
            }
            set {
                if ((object.ReferenceEquals(this.minor1Field, value) != true)) {
                    this.minor1Field = value;
                    this.RaisePropertyChanged("Minor1");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code Minor1Catalog {
            get {
                return this.minor1CatalogField;
            }
            set {
                if ((object.ReferenceEquals(this.minor1CatalogField, value) != true)) {
                    this.minor1CatalogField = value;
                    this.RaisePropertyChanged("Minor1Catalog");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code Minor2 {
            get {
                return this.minor2Field;
            }
            set {
                if ((object.ReferenceEquals(this.minor2Field, value) != true)) {
                    this.minor2Field = value;
                    this.RaisePropertyChanged("Minor2");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code Minor2Catalog {
            get {
                return this.minor2CatalogField;
            }
            set {
                if ((object.ReferenceEquals(this.minor2CatalogField, value) != true)) {
                    this.minor2CatalogField = value;
                    this.RaisePropertyChanged("Minor2Catalog");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code PlanGraduationSession {
            get {
                return this.planGraduationSessionField;
            }
            set {
                if ((object.ReferenceEquals(this.planGraduationSessionField, value) != true)) {
                    this.planGraduationSessionField = value;
                    this.RaisePropertyChanged("PlanGraduationSession");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int PlanGraduationYear {
            get {
                return this.planGraduationYearField;
            }
            set {
                if ((this.planGraduationYearField.Equals(value) != true)) {
                    this.planGraduationYearField = value;
                    this.RaisePropertyChanged("PlanGraduationYear");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ResidentState {
            get {
                return this.residentStateField;
            }
            set {
                if ((object.ReferenceEquals(this.residentStateField, value) != true)) {
                    this.residentStateField = value;
                    this.RaisePropertyChanged("ResidentState");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code SchoolClass {
            get {
                return this.schoolClassField;
            }
            set {
                if ((object.ReferenceEquals(this.schoolClassField, value) != true)) {
                    this.schoolClassField = value;
                    this.RaisePropertyChanged("SchoolClass");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code Subprogram {
            get {
                return this.subprogramField;
            }
            set {
                if ((object.ReferenceEquals(this.subprogramField, value) != true)) {
                    this.subprogramField = value;
                    this.RaisePropertyChanged("Subprogram");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> TempAdmitDate {
            get {
                return this.tempAdmitDateField;
            }
            set {
                if ((this.tempAdmitDateField.Equals(value) != true)) {
                    this.tempAdmitDateField = value;
                    this.RaisePropertyChanged("TempAdmitDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code TempAdmitSession {
            get {
                return this.tempAdmitSessionField;
            }
            set {
                if ((object.ReferenceEquals(this.tempAdmitSessionField, value) != true)) {
                    this.tempAdmitSessionField = value;
                    this.RaisePropertyChanged("TempAdmitSession");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TempAdmitYear {
            get {
                return this.tempAdmitYearField;
            }
            set {
                if ((this.tempAdmitYearField.Equals(value) != true)) {
                    this.tempAdmitYearField = value;
                    this.RaisePropertyChanged("TempAdmitYear");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string TempBillingType {
            get {
                return this.tempBillingTypeField;
            }
            set {
                if ((object.ReferenceEquals(this.tempBillingTypeField, value) != true)) {
                    this.tempBillingTypeField = value;
                    this.RaisePropertyChanged("TempBillingType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code TempCatalog {
            get {
                return this.tempCatalogField;
            }
            set {
                if ((object.ReferenceEquals(this.tempCatalogField, value) != true)) {
                    this.tempCatalogField = value;
                    this.RaisePropertyChanged("TempCatalog");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code TempCohort {
            get {
                return this.tempCohortField;
            }
            set {
                if ((object.ReferenceEquals(this.tempCohortField, value) != true)) {
                    this.tempCohortField = value;
                    this.RaisePropertyChanged("TempCohort");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code TempConcentration1 {
            get {
                return this.tempConcentration1Field;
            }
            set {
                if ((object.ReferenceEquals(this.tempConcentration1Field, value) != true)) {
                    this.tempConcentration1Field = value;
                    this.RaisePropertyChanged("TempConcentration1");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> TempDeclareDate {
            get {
                return this.tempDeclareDateField;
            }
            set {
                if ((this.tempDeclareDateField.Equals(value) != true)) {
                    this.tempDeclareDateField = value;
                    this.RaisePropertyChanged("TempDeclareDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code TempDegree {
            get {
                return this.tempDegreeField;
            }
            set {
                if ((object.ReferenceEquals(this.tempDegreeField, value) != true)) {
                    this.tempDegreeField = value;
                    this.RaisePropertyChanged("TempDegree");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code TempMajor {
            get {
                return this.tempMajorField;
            }
            set {
                if ((object.ReferenceEquals(this.tempMajorField, value) != true)) {
                    this.tempMajorField = value;
                    this.RaisePropertyChanged("TempMajor");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TempMaximumHoursRegister {
            get {
                return this.tempMaximumHoursRegisterField;
            }
            set {
                if ((this.tempMaximumHoursRegisterField.Equals(value) != true)) {
                    this.tempMaximumHoursRegisterField = value;
                    this.RaisePropertyChanged("TempMaximumHoursRegister");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code TempPlanGraduationSession {
            get {
                return this.tempPlanGraduationSessionField;
            }
            set {
                if ((object.ReferenceEquals(this.tempPlanGraduationSessionField, value) != true)) {
                    this.tempPlanGraduationSessionField = value;
                    this.RaisePropertyChanged("TempPlanGraduationSession");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TempPlanGraduationYear {
            get {
                return this.tempPlanGraduationYearField;
            }
            set {
                if ((this.tempPlanGraduationYearField.Equals(value) != true)) {
                    this.tempPlanGraduationYearField = value;
                    this.RaisePropertyChanged("TempPlanGraduationYear");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code TempSchoolClass {
            get {
                return this.tempSchoolClassField;
            }
            set {
                if ((object.ReferenceEquals(this.tempSchoolClassField, value) != true)) {
                    this.tempSchoolClassField = value;
                    this.RaisePropertyChanged("TempSchoolClass");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code TempSubprogram {
            get {
                return this.tempSubprogramField;
            }
            set {
                if ((object.ReferenceEquals(this.tempSubprogramField, value) != true)) {
                    this.tempSubprogramField = value;
                    this.RaisePropertyChanged("TempSubprogram");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code TempTrack {
            get {
                return this.tempTrackField;
            }
            set {
                if ((object.ReferenceEquals(this.tempTrackField, value) != true)) {
                    this.tempTrackField = value;
                    this.RaisePropertyChanged("TempTrack");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ToAlumni {
            get {
                return this.toAlumniField;
            }
            set {
                if ((object.ReferenceEquals(this.toAlumniField, value) != true)) {
                    this.toAlumniField = value;
                    this.RaisePropertyChanged("ToAlumni");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> ToAlumniDate {
            get {
                return this.toAlumniDateField;
            }
            set {
                if ((this.toAlumniDateField.Equals(value) != true)) {
                    this.toAlumniDateField = value;
                    this.RaisePropertyChanged("ToAlumniDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code Track {
            get {
                return this.trackField;
            }
            set {
                if ((object.ReferenceEquals(this.trackField, value) != true)) {
                    this.trackField = value;
                    this.RaisePropertyChanged("Track");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code TraditionalSubprogram {
            get {
                return this.traditionalSubprogramField;
            }
            set {
                if ((object.ReferenceEquals(this.traditionalSubprogramField, value) != true)) {
                    this.traditionalSubprogramField = value;
                    this.RaisePropertyChanged("TraditionalSubprogram");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code TraditionalSubprogramSession {
            get {
                return this.traditionalSubprogramSessionField;
            }
            set {
                if ((object.ReferenceEquals(this.traditionalSubprogramSessionField, value) != true)) {
                    this.traditionalSubprogramSessionField = value;
                    this.RaisePropertyChanged("TraditionalSubprogramSession");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TraditionalSubprogramYear {
            get {
                return this.traditionalSubprogramYearField;
            }
            set {
                if ((this.traditionalSubprogramYearField.Equals(value) != true)) {
                    this.traditionalSubprogramYearField = value;
                    this.RaisePropertyChanged("TraditionalSubprogramYear");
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
