namespace Pelvenor.CourseMaterialsPortal.Business.RegistrationService {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.SerializableAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Admission", Namespace="http://schemas.pelvenor.example/Registration/v6")]
    public class Admission : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal ActScoreField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> AddDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> AdmissionDecisionDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code AdmitEnrollmentSessionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AdmitEnrollmentYearField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal ApibScoreField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ApplicationNumberField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ApplicationTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal ChurchScoreField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> CurrentAdmissionEnrollmentDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code CurrentAdmissionEnrollmentStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool EarlyAlertField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal ExtraScoreField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal GpaScoreField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool HasBeenConvictedOfFelonyField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool HasBeenDisciplinedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal IFactorScoreField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string INumberField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int IntendedEnrollmentHoursField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsApplyingForFinancialAidField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsEligibleForVeteransBenefitsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsTransferStudentField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code MajorField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code PlannedEnrollmentSessionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PlannedEnrollmentYearField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> PreviousAdmissionEnrollmentDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code PreviousAdmissionEnrollmentStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal PriorityScoreField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code SchoolClassField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal SeminaryScoreField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal SpecialInterestScoreField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SpringFallApplicationYearField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code SubprogramField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code TrackField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> UpdateDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int WinterApplicationYearField;

        [System.ComponentModel.Browsable(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal ActScore {
            get {
                return this.ActScoreField;
            }
            set {
                if ((this.ActScoreField.Equals(value) != true)) {
                    this.ActScoreField = value;
                    this.RaisePropertyChanged("ActScore");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> AddDate {
            get {
                return this.AddDateField;
            }
            set {
                if ((this.AddDateField.Equals(value) != true)) {
                    this.AddDateField = value;
                    this.RaisePropertyChanged("AddDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> AdmissionDecisionDate {
            get {
                return this.AdmissionDecisionDateField;
            }
            set {
                if ((this.AdmissionDecisionDateField.Equals(value) != true)) {
                    this.AdmissionDecisionDateField = value;
                    this.RaisePropertyChanged("AdmissionDecisionDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code AdmitEnrollmentSession {
            get {
                return this.AdmitEnrollmentSessionField;
            }
            set {
                if ((object.ReferenceEquals(this.AdmitEnrollmentSessionField, value) != true)) {
                    this.AdmitEnrollmentSessionField = value;
                    this.RaisePropertyChanged("AdmitEnrollmentSession");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int AdmitEnrollmentYear {
            get {
                return this.AdmitEnrollmentYearField;
            }
            set {
                if ((this.AdmitEnrollmentYearField.Equals(value) != true)) {
                    this.AdmitEnrollmentYearField = value;
                    this.RaisePropertyChanged("AdmitEnrollmentYear");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal ApibScore {
            get {
                return this.ApibScoreField;
            }
            set {
                if ((this.ApibScoreField.Equals(value) != true)) {
                    this.ApibScoreField = value;
                    this.RaisePropertyChanged("ApibScore");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ApplicationNumber {
            get {
                return this.ApplicationNumberField;
            }
            set {
                if ((this.ApplicationNumberField.Equals(value) != true)) {
                    this.ApplicationNumberField = value;
                    this.RaisePropertyChanged("ApplicationNumber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ApplicationType {
            get {
                return this.ApplicationTypeField;
            }
            set {
                if ((object.ReferenceEquals(this.ApplicationTypeField, value) != true)) {
                    this.ApplicationTypeField = value;
                    this.RaisePropertyChanged("ApplicationType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal ChurchScore {
            get {
                return this.ChurchScoreField;
            }
            set {
                if ((this.ChurchScoreField.Equals(value) != true)) {
                    this.ChurchScoreField = value;
                    this.RaisePropertyChanged("ChurchScore");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> CurrentAdmissionEnrollmentDate {
            get {
                return this.CurrentAdmissionEnrollmentDateField;
            }
            set {
                if ((this.CurrentAdmissionEnrollmentDateField.Equals(value) != true)) {
                    this.CurrentAdmissionEnrollmentDateField = value;
                    this.RaisePropertyChanged("CurrentAdmissionEnrollmentDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code CurrentAdmissionEnrollmentStatus {
            get {
                return this.CurrentAdmissionEnrollmentStatusField;
            }
            set {
                if ((object.ReferenceEquals(this.CurrentAdmissionEnrollmentStatusField, value) != true)) {
                    this.CurrentAdmissionEnrollmentStatusField = value;
                    this.RaisePropertyChanged("CurrentAdmissionEnrollmentStatus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool EarlyAlert {
            get {
                return this.EarlyAlertField;
            }
            set {
                if ((this.EarlyAlertField.Equals(value) != true)) {
                    this.EarlyAlertField = value;
                    this.RaisePropertyChanged("EarlyAlert");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal ExtraScore {
            get {
                return this.ExtraScoreField;
            }
            set {
                if ((this.ExtraScoreField.Equals(value) != true)) {
                    this.ExtraScoreField = value;
                    this.RaisePropertyChanged("ExtraScore");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal GpaScore {
            get {
                return this.GpaScoreField;
            }
            set {
                if ((this.GpaScoreField.Equals(value) != true)) {
                    this.GpaScoreField = value;
                    this.RaisePropertyChanged("GpaScore");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool HasBeenConvictedOfFelony {
            get {
                return this.HasBeenConvictedOfFelonyField;
            }
            set {
                if ((this.HasBeenConvictedOfFelonyField.Equals(value) != true)) {
                    this.HasBeenConvictedOfFelonyField = value;
                    this.RaisePropertyChanged("HasBeenConvictedOfFelony");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool HasBeenDisciplined {
            get {
                return this.HasBeenDisciplinedField;
            }
            set {
                if ((this.HasBeenDisciplinedField.Equals(value) != true)) {
                    this.HasBeenDisciplinedField = value;
                    this.RaisePropertyChanged("HasBeenDisciplined");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal IFactorScore {
            get {
                return this.IFactorScoreField;
            }
            set {
                if ((this.IFactorScoreField.Equals(value) != true)) {
                    this.IFactorScoreField = value;
                    this.RaisePropertyChanged("IFactorScore");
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
        public int IntendedEnrollmentHours {
            get {
                return this.IntendedEnrollmentHoursField;
            }
            set {
                if ((this.IntendedEnrollmentHoursField.Equals(value) != true)) {
                    this.IntendedEnrollmentHoursField = value;
                    this.RaisePropertyChanged("IntendedEnrollmentHours");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsApplyingForFinancialAid {
            get {
                return this.IsApplyingForFinancialAidField;
            }
            set {
                if ((this.IsApplyingForFinancialAidField.Equals(value) != true)) {
                    this.IsApplyingForFinancialAidField = value;
                    this.RaisePropertyChanged("IsApplyingForFinancialAid");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsEligibleForVeteransBenefits {
            get {
                return this.IsEligibleForVeteransBenefitsField;
            }
            set {
                if ((this.IsEligibleForVeteransBenefitsField.Equals(value) != true)) {
                    this.IsEligibleForVeteransBenefitsField = value;
                    this.RaisePropertyChanged("IsEligibleForVeteransBenefits");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsTransferStudent {
            get {
                return this.IsTransferStudentField;
            }
            set {
                if ((this.IsTransferStudentField.Equals(value) != true)) {
                    this.IsTransferStudentField = value;
                    this.RaisePropertyChanged("IsTransferStudent");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code Major {
            get {
                return this.MajorField;
            }
            set {
                if ((object.ReferenceEquals(this.MajorField, value) != true)) {
                    this.MajorField = value;
                    this.RaisePropertyChanged("Major");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code PlannedEnrollmentSession {
            get {
                return this.PlannedEnrollmentSessionField;
            }
            set {
                if ((object.ReferenceEquals(this.PlannedEnrollmentSessionField, value) != true)) {
                    this.PlannedEnrollmentSessionField = value;
                    this.RaisePropertyChanged("PlannedEnrollmentSession");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int PlannedEnrollmentYear {
            get {
                return this.PlannedEnrollmentYearField;
            }
            set {
                if ((this.PlannedEnrollmentYearField.Equals(value) != true)) {
                    this.PlannedEnrollmentYearField = value;
                    this.RaisePropertyChanged("PlannedEnrollmentYear");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> PreviousAdmissionEnrollmentDate {
            get {
                return this.PreviousAdmissionEnrollmentDateField;
            }
            set {
                if ((this.PreviousAdmissionEnrollmentDateField.Equals(value) != true)) {
                    this.PreviousAdmissionEnrollmentDateField = value;
                    this.RaisePropertyChanged("PreviousAdmissionEnrollmentDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code PreviousAdmissionEnrollmentStatus {
            get {
                return this.PreviousAdmissionEnrollmentStatusField;
            }
            set {
                if ((object.ReferenceEquals(this.PreviousAdmissionEnrollmentStatusField, value) != true)) {
                    this.PreviousAdmissionEnrollmentStatusField = value;
                    this.RaisePropertyChanged("PreviousAdmissionEnrollmentStatus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal PriorityScore {
            get {
                return this.PriorityScoreField;
            }
            set {
                if ((this.PriorityScoreField.Equals(value) != true)) {
                    this.PriorityScoreField = value;
                    this.RaisePropertyChanged("PriorityScore");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code SchoolClass {
            get {
                return this.SchoolClassField;
            }
            set {
                if ((object.ReferenceEquals(this.SchoolClassField, value) != true)) {
                    this.SchoolClassField = value;
                    this.RaisePropertyChanged("SchoolClass");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal SeminaryScore {
            get {
                return this.SeminaryScoreField;
            }
            set {
                if ((this.SeminaryScoreField.Equals(value) != true)) {
                    this.SeminaryScoreField = value;
                    this.RaisePropertyChanged("SeminaryScore");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal SpecialInterestScore {
            get {
                return this.SpecialInterestScoreField;
            }
            set {
                if ((this.SpecialInterestScoreField.Equals(value) != true)) {
                    this.SpecialInterestScoreField = value;
                    this.RaisePropertyChanged("SpecialInterestScore");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SpringFallApplicationYear {
            get {
                return this.SpringFallApplicationYearField;
            }
            set {
                if ((this.SpringFallApplicationYearField.Equals(value) != true)) {
                    this.SpringFallApplicationYearField = value;
                    this.RaisePropertyChanged("SpringFallApplicationYear");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code Subprogram {
            get {
                return this.SubprogramField;
            }
            set {
                if ((object.ReferenceEquals(this.SubprogramField, value) != true)) {
                    this.SubprogramField = value;
                    this.RaisePropertyChanged("Subprogram");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code Track {
            get {
                return this.TrackField;
            }
            set {
                if ((object.ReferenceEquals(this.TrackField, value) != true)) {
                    this.TrackField = value;
                    this.RaisePropertyChanged("Track");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> UpdateDate {
            get {
                return this.UpdateDateField;
            }
            set {
                if ((this.UpdateDateField.Equals(value) != true)) {
                    this.UpdateDateField = value;
                    this.RaisePropertyChanged("UpdateDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int WinterApplicationYear {
            get {
                return this.WinterApplicationYearField;
            }
            set {
                if ((this.WinterApplicationYearField.Equals(value) != true)) {
                    this.WinterApplicationYearField = value;
                    this.RaisePropertyChanged("WinterApplicationYear");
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
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.SerializableAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="EnrollmentFilter", Namespace="http://schemas.pelvenor.example/Registration/v6")]
    public class EnrollmentFilter : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code AdmitStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<bool> ExcludeCodeDescriptionsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Collections.Generic.List<string> INumbersField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Code SubProgramField;
        
        [System.ComponentModel.Browsable(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code AdmitStatus {
            get {
                return this.AdmitStatusField;
            }
            set {
                if ((object.ReferenceEquals(this.AdmitStatusField, value) != true)) {
                    this.AdmitStatusField = value;
                    this.RaisePropertyChanged("AdmitStatus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<bool> ExcludeCodeDescriptions {
            get {
                return this.ExcludeCodeDescriptionsField;
            }
            set {
                if ((this.ExcludeCodeDescriptionsField.Equals(value) != true)) {
                    this.ExcludeCodeDescriptionsField = value;
                    this.RaisePropertyChanged("ExcludeCodeDescriptions");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Collections.Generic.List<string> INumbers {
            get {
                return this.INumbersField;
            }
            set {
                if ((object.ReferenceEquals(this.INumbersField, value) != true)) {
                    this.INumbersField = value;
                    this.RaisePropertyChanged("INumbers");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Code SubProgram {
            get {
                return this.SubProgramField;
            }
            set {
                if ((object.ReferenceEquals(this.SubProgramField, value) != true)) {
                    this.SubProgramField = value;
                    this.RaisePropertyChanged("SubProgram");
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
