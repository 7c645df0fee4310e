namespace Pelvenor.CourseMaterialsPortal.Business.RegistrationService {
    using System.Runtime.Serialization;
    using System;
    
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="StudentFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    [System.SerializableAttribute()]
    public class StudentFilter : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<Pelvenor.CourseMaterialsPortal.Business.RegistrationService.AcademicStanding> AcademicStandingField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<Pelvenor.CourseMaterialsPortal.Business.RegistrationService.AdmissionStatus> AdmissionStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<Pelvenor.CourseMaterialsPortal.Business.RegistrationService.Session> AdmittedSessionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<int> AdmittedYearField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Collections.Generic.List<string> CatalogCodesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<decimal> CumulativeCreditsEarnedMaximumField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<decimal> CumulativeCreditsEarnedMinimumField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Collections.Generic.List<string> DepartmentCodesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Collections.Generic.List<string> DivisionCodesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<Pelvenor.CourseMaterialsPortal.Business.RegistrationService.Session> EnrolledSessionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<int> EnrolledYearField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<bool> HasClusterField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<bool> HasEmphasisField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<bool> HasMinorField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Collections.Generic.List<string> MajorCodesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<Pelvenor.CourseMaterialsPortal.Business.RegistrationService.Session> NextEnrollSessionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<int> NextEnrollYearField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<Pelvenor.CourseMaterialsPortal.Business.RegistrationService.SchoolClass> SchoolClassField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool SortByCatalogYearField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool SortByCumulativeCreditsEarnedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool SortByFirstLastNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool SortByINumberField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool SortByLastFirstNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool SortByPersonalEmailField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Pelvenor.CourseMaterialsPortal.Business.RegistrationService.SortType SortTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int StartIndexField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int TotalStudentsToRetrieveField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<Pelvenor.CourseMaterialsPortal.Business.RegistrationService.Track> TrackField;
        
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
        public System.Nullable<Pelvenor.CourseMaterialsPortal.Business.RegistrationService.AcademicStanding> AcademicStanding {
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
        public System.Nullable<Pelvenor.CourseMaterialsPortal.Business.RegistrationService.AdmissionStatus> AdmissionStatus {
            get {
                return this.AdmissionStatusField;
            }
            set {
                if ((this.AdmissionStatusField.Equals(value) != true)) {
                    this.AdmissionStatusField = value;
                    this.RaisePropertyChanged("AdmissionStatus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<Pelvenor.CourseMaterialsPortal.Business.RegistrationService.Session> AdmittedSession {
            get {
                return this.AdmittedSessionField;
            }
            set {
                if ((this.AdmittedSessionField.Equals(value) != true)) {
                    this.AdmittedSessionField = value;
                    this.RaisePropertyChanged("AdmittedSession");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<int> AdmittedYear {
            get {
                return this.AdmittedYearField;
            }
            set {
                if ((this.AdmittedYearField.Equals(value) != true)) {
                    this.AdmittedYearField = value;
                    this.RaisePropertyChanged("AdmittedYear");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Collections.Generic.List<string> CatalogCodes {
            get {
                return this.CatalogCodesField;
            }
            set {
                if ((object.ReferenceEquals(this.CatalogCodesField, value) != true)) {
                    this.CatalogCodesField = value;
                    this.RaisePropertyChanged("CatalogCodes");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<decimal> CumulativeCreditsEarnedMaximum {
            get {
                return this.CumulativeCreditsEarnedMaximumField;
            }
            set {
                if ((this.CumulativeCreditsEarnedMaximumField.Equals(value) != true)) {
                    this.CumulativeCreditsEarnedMaximumField = value;
                    this.RaisePropertyChanged("CumulativeCreditsEarnedMaximum");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<decimal> CumulativeCreditsEarnedMinimum {
            get {
                return this.CumulativeCreditsEarnedMinimumField;
            }
            set {
                if ((this.CumulativeCreditsEarnedMinimumField.Equals(value) != true)) {
                    this.CumulativeCreditsEarnedMinimumField = value;
                    this.RaisePropertyChanged("CumulativeCreditsEarnedMinimum");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Collections.Generic.List<string> DepartmentCodes {
            get {
                return this.DepartmentCodesField;
            }
            set {
                if ((object.ReferenceEquals(this.DepartmentCodesField, value) != true)) {
                    this.DepartmentCodesField = value;
                    this.RaisePropertyChanged("DepartmentCodes");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Collections.Generic.List<string> DivisionCodes {
            get {
                return this.DivisionCodesField;
            }
            set {
                if ((object.ReferenceEquals(this.DivisionCodesField, value) != true)) {
                    this.DivisionCodesField = value;
                    this.RaisePropertyChanged("DivisionCodes");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<Pelvenor.CourseMaterialsPortal.Business.RegistrationService.Session> EnrolledSession {
            get {
                return this.EnrolledSessionField;
            }
            set {
                if ((this.EnrolledSessionField.Equals(value) != true)) {
                    this.EnrolledSessionField = value;
                    this.RaisePropertyChanged("EnrolledSession");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<int> EnrolledYear {
            get {
                return this.EnrolledYearField;
            }
            set {
                if ((this.EnrolledYearField.Equals(value) != true)) {
                    this.EnrolledYearField = value;
                    this.RaisePropertyChanged("EnrolledYear");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<bool> HasCluster {
            get {
                return this.HasClusterField;
            }
            set {
                if ((this.HasClusterField.Equals(value) != true)) {
                    this.HasClusterField = value;
                    this.RaisePropertyChanged("HasCluster");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<bool> HasEmphasis {
            get {
                return this.HasEmphasisField;
            }
            set {
                if ((this.HasEmphasisField.Equals(value) != true)) {
                    this.HasEmphasisField = value;
                    this.RaisePropertyChanged("HasEmphasis");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<bool> HasMinor {
            get {
                return this.HasMinorField;
            }
            set {
                if ((this.HasMinorField.Equals(value) != true)) {
                    this.HasMinorField = value;
                    this.RaisePropertyChanged("HasMinor");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Collections.Generic.List<string> MajorCodes {
            get {
                return this.MajorCodesField;
            }
            set {
                if ((object.ReferenceEquals(this.MajorCodesField, value) != true)) {
                    this.MajorCodesField = value;
                    this.RaisePropertyChanged("MajorCodes");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<Pelvenor.CourseMaterialsPortal.Business.RegistrationService.Session> NextEnrollSession {
            get {
                return this.NextEnrollSessionField;
            }
            set {
                if ((this.NextEnrollSessionField.Equals(value) != true)) {
                    this.NextEnrollSessionField = value;
                    this.RaisePropertyChanged("NextEnrollSession");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<int> NextEnrollYear {
            get {
                return this.NextEnrollYearField;
            }
            set {
                if ((this.NextEnrollYearField.Equals(value) != true)) {
                    this.NextEnrollYearField = value;
                    this.RaisePropertyChanged("NextEnrollYear");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<Pelvenor.CourseMaterialsPortal.Business.RegistrationService.SchoolClass> SchoolClass {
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
        public bool SortByCatalogYear {
            get {
                return this.SortByCatalogYearField;
            }
            set {
                if ((this.SortByCatalogYearField.Equals(value) != true)) {
                    this.SortByCatalogYearField = value;
                    this.RaisePropertyChanged("SortByCatalogYear");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool SortByCumulativeCreditsEarned {
            get {
                return this.SortByCumulativeCreditsEarnedField;
            }
            set {
                if ((this.SortByCumulativeCreditsEarnedField.Equals(value) != true)) {
                    this.SortByCumulativeCreditsEarnedField = value;
                    this.RaisePropertyChanged("SortByCumulativeCreditsEarned");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool SortByFirstLastName {
            get {
                return this.SortByFirstLastNameField;
            }
            set {
                if ((this.SortByFirstLastNameField.Equals(value) != true)) {
                    this.SortByFirstLastNameField = value;
                    this.RaisePropertyChanged("SortByFirstLastName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool SortByINumber {
            get {
                return this.SortByINumberField;
            }
            set {
                if ((this.SortByINumberField.Equals(value) != true)) {
                    this.SortByINumberField = value;
                    this.RaisePropertyChanged("SortByINumber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool SortByLastFirstName {
            get {
                return this.SortByLastFirstNameField;
            }
            set {
                if ((this.SortByLastFirstNameField.Equals(value) != true)) {
                    this.SortByLastFirstNameField = value;
                    this.RaisePropertyChanged("SortByLastFirstName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool SortByPersonalEmail {
            get {
                return this.SortByPersonalEmailField;
            }
            set {
                if ((this.SortByPersonalEmailField.Equals(value) != true)) {
                    this.SortByPersonalEmailField = value;
                    this.RaisePropertyChanged("SortByPersonalEmail");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Pelvenor.CourseMaterialsPortal.Business.RegistrationService.SortType SortType {
            get {
                return this.SortTypeField;
            }
            set {
                if ((this.SortTypeField.Equals(value) != true)) {
                    this.SortTypeField = value;
                    this.RaisePropertyChanged("SortType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int StartIndex {
            get {
                return this.StartIndexField;
            }
            set {
                if ((this.StartIndexField.Equals(value) != true)) {
                    this.StartIndexField = value;
                    this.RaisePropertyChanged("StartIndex");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TotalStudentsToRetrieve {
            get {
                return this.TotalStudentsToRetrieveField;
            }
            set {
                if ((this.TotalStudentsToRetrieveField.Equals(value) != true)) {
                    this.TotalStudentsToRetrieveField = value;
                    this.RaisePropertyChanged("TotalStudentsToRetrieve");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<Pelvenor.CourseMaterialsPortal.Business.RegistrationService.Track> Track {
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
    [System.Runtime.Serialization.DataContractAttribute(Name="StudentRolesInfo", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    [System.SerializableAttribute()]
    public class StudentRolesInfo : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string INumberField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Collections.Generic.List<Pelvenor.CourseMaterialsPortal.Business.RegistrationService.StudentRole> StudentRolesField;
        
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
        public System.Collections.Generic.List<Pelvenor.CourseMaterialsPortal.Business.RegistrationService.StudentRole> StudentRoles {
            get {
                return this.StudentRolesField;
            }
            set {
                if ((object.ReferenceEquals(this.StudentRolesField, value) != true)) {
                    this.StudentRolesField = value;
                    this.RaisePropertyChanged("StudentRoles");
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
    [System.Runtime.Serialization.DataContractAttribute(Name="InstructorClassPermission", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    [System.SerializableAttribute()]
    public class InstructorClassPermission : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool CanEnterGradesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool CanUpdateGradesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool CanViewClassesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool CanViewGradesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DepartmentCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DepartmentNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DisciplineCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DisciplineNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<Pelvenor.CourseMaterialsPortal.Business.RegistrationService.InstructionalMethodType> InstructionalMethodField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string InstructorINumberField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string InstructorNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<Pelvenor.CourseMaterialsPortal.Business.RegistrationService.SectionType> SectionTypeField;
        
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
        public bool CanEnterGrades {
            get {
                return this.CanEnterGradesField;
            }
            set {
                if ((this.CanEnterGradesField.Equals(value) != true)) {
                    this.CanEnterGradesField = value;
                    this.RaisePropertyChanged("CanEnterGrades");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool CanUpdateGrades {
            get {
                return this.CanUpdateGradesField;
            }
            set {
                if ((this.CanUpdateGradesField.Equals(value) != true)) {
                    this.CanUpdateGradesField = value;
                    this.RaisePropertyChanged("CanUpdateGrades");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool CanViewClasses {
            get {
                return this.CanViewClassesField;
            }
            set {
                if ((this.CanViewClassesField.Equals(value) != true)) {
                    this.CanViewClassesField = value;
                    this.RaisePropertyChanged("CanViewClasses");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool CanViewGrades {
            get {
                return this.CanViewGradesField;
            }
            set {
                if ((this.CanViewGradesField.Equals(value) != true)) {
                    this.CanViewGradesField = value;
                    this.RaisePropertyChanged("CanViewGrades");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DepartmentCode {
            get {
                return this.DepartmentCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.DepartmentCodeField, value) != true)) {
                    this.DepartmentCodeField = value;
                    this.RaisePropertyChanged("DepartmentCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DepartmentName {
            get {
                return this.DepartmentNameField;
            }
            set {
                if ((object.ReferenceEquals(this.DepartmentNameField, value) != true)) {
                    this.DepartmentNameField = value;
                    this.RaisePropertyChanged("DepartmentName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DisciplineCode {
            get {
                return this.DisciplineCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.DisciplineCodeField, value) != true)) {
                    this.DisciplineCodeField = value;
                    this.RaisePropertyChanged("DisciplineCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DisciplineName {
            get {
                return this.DisciplineNameField;
            }
            set {
                if ((object.ReferenceEquals(this.DisciplineNameField, value) != true)) {
                    this.DisciplineNameField = value;
                    this.RaisePropertyChanged("DisciplineName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<Pelvenor.CourseMaterialsPortal.Business.RegistrationService.InstructionalMethodType> InstructionalMethod {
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
        public System.Nullable<Pelvenor.CourseMaterialsPortal.Business.RegistrationService.SectionType> SectionType {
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
    [System.Runtime.Serialization.DataContractAttribute(Name="DegreeAuditFilter", Namespace="http://schemas.pelvenor.edu/Registration/v6")]
    [System.SerializableAttribute()]
    public class DegreeAuditFilter : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string Cluster1CodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string Cluster2CodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string Cluster3CodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ClustersCatalogCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string Concentration1CodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string Concentration2CodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool ExcludeAdvisingCenterInformationField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool ExcludeCourseInformationField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool ExcludeRequisitesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool ExcludeSyllabusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool ExcludeTransferEquivalentsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Collections.Generic.List<string> INumbersField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsWhatIfField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string Major1CatalogCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string Major1CodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string Major2CatalogCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string Major2CodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string Minor1CatalogCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string Minor1CodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string Minor2CatalogCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string Minor2CodeField;
        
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
        public string Cluster1Code {
            get {
                return this.Cluster1CodeField;
            }
            set {
                if ((object.ReferenceEquals(this.Cluster1CodeField, value) != true)) {
                    this.Cluster1CodeField = value;
                    this.RaisePropertyChanged("Cluster1Code");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Cluster2Code {
            get {
                return this.Cluster2CodeField;
            }
            set {
                if ((object.ReferenceEquals(this.Cluster2CodeField, value) != true)) {
                    this.Cluster2CodeField = value;
                    this.RaisePropertyChanged("Cluster2Code");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Cluster3Code {
            get {
                return this.Cluster3CodeField;
            }
            set {
                if ((object.ReferenceEquals(this.Cluster3CodeField, value) != true)) {
                    this.Cluster3CodeField = value;
                    this.RaisePropertyChanged("Cluster3Code");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ClustersCatalogCode {
            get {
                return this.ClustersCatalogCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.ClustersCatalogCodeField, value) != true)) {
                    this.ClustersCatalogCodeField = value;
                    this.RaisePropertyChanged("ClustersCatalogCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Concentration1Code {
            get {
                return this.Concentration1CodeField;
            }
            set {
                if ((object.ReferenceEquals(this.Concentration1CodeField, value) != true)) {
                    this.Concentration1CodeField = value;
                    this.RaisePropertyChanged("Concentration1Code");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Concentration2Code {
            get {
                return this.Concentration2CodeField;
            }
            set {
                if ((object.ReferenceEquals(this.Concentration2CodeField, value) != true)) {
                    this.Concentration2CodeField = value;
                    this.RaisePropertyChanged("Concentration2Code");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool ExcludeAdvisingCenterInformation {
            get {
                return this.ExcludeAdvisingCenterInformationField;
            }
            set {
                if ((this.ExcludeAdvisingCenterInformationField.Equals(value) != true)) {
                    this.ExcludeAdvisingCenterInformationField = value;
                    this.RaisePropertyChanged("ExcludeAdvisingCenterInformation");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool ExcludeCourseInformation {
            get {
                return this.ExcludeCourseInformationField;
            }
            set {
                if ((this.ExcludeCourseInformationField.Equals(value) != true)) {
                    this.ExcludeCourseInformationField = value;
                    this.RaisePropertyChanged("ExcludeCourseInformation");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool ExcludeRequisites {
            get {
                return this.ExcludeRequisitesField;
            }
            set {
                if ((this.ExcludeRequisitesField.Equals(value) != true)) {
                    this.ExcludeRequisitesField = value;
                    this.RaisePropertyChanged("ExcludeRequisites");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool ExcludeSyllabus {
            get {
                return this.ExcludeSyllabusField;
            }
            set {
                if ((this.ExcludeSyllabusField.Equals(value) != true)) {
                    this.ExcludeSyllabusField = value;
                    this.RaisePropertyChanged("ExcludeSyllabus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool ExcludeTransferEquivalents {
            get {
                return this.ExcludeTransferEquivalentsField;
            }
            set {
                if ((this.ExcludeTransferEquivalentsField.Equals(value) != true)) {
                    this.ExcludeTransferEquivalentsField = value;
                    this.RaisePropertyChanged("ExcludeTransferEquivalents");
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
        public bool IsWhatIf {
            get {
                return this.IsWhatIfField;
            }
            set {
                if ((this.IsWhatIfField.Equals(value) != true)) {
                    this.IsWhatIfField = value;
                    this.RaisePropertyChanged("IsWhatIf");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Major1CatalogCode {
            get {
                return this.Major1CatalogCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.Major1CatalogCodeField, value) != true)) {
                    this.Major1CatalogCodeField = value;
                    this.RaisePropertyChanged("Major1CatalogCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Major1Code {
            get {
                return this.Major1CodeField;
            }
            set {
                if ((object.ReferenceEquals(this.Major1CodeField, value) != true)) {
                    this.Major1CodeField = value;
                    this.RaisePropertyChanged("Major1Code");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Major2CatalogCode {
            get {
                return this.Major2CatalogCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.Major2CatalogCodeField, value) != true)) {
                    this.Major2CatalogCodeField = value;
                    this.RaisePropertyChanged("Major2CatalogCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Major2Code {
            get {
                return this.Major2CodeField;
            }
            set {
                if ((object.ReferenceEquals(this.Major2CodeField, value) != true)) {
                    this.Major2CodeField = value;
                    this.RaisePropertyChanged("Major2Code");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Minor1CatalogCode {
            get {
                return this.Minor1CatalogCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.Minor1CatalogCodeField, value) != true)) {
                    this.Minor1CatalogCodeField = value;
                    this.RaisePropertyChanged("Minor1CatalogCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Minor1Code {
            get {
                return this.Minor1CodeField;
            }
            set {
                if ((object.ReferenceEquals(this.Minor1CodeField, value) != true)) {
                    this.Minor1CodeField = value;
                    this.RaisePropertyChanged("Minor1Code");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Minor2CatalogCode {
            get {
                return this.Minor2CatalogCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.Minor2CatalogCodeField, value) != true)) {
                    this.Minor2CatalogCodeField = value;
                    this.RaisePropertyChanged("Minor2CatalogCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Minor2Code {
            get {
                return this.Minor2CodeField;
            }
            set {
                if ((object.ReferenceEquals(this.Minor2CodeField, value) != true)) {
                    this.Minor2CodeField = value;
                    this.RaisePropertyChanged("Minor2Code");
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
