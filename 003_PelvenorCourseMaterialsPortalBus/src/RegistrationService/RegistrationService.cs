using Pelvenor.CourseMaterialsPortal.Business.PersonService;
using System;
using System.CodeDom.Compiler;
using System.ComponentModel;
using System.Diagnostics;
using System.Runtime.Serialization;
using System.Collections.Generic;
namespace Pelvenor.CourseMaterialsPortal.Business.RegistrationService{
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [DataContractAttribute(Name = "UpdateGradesResponse", Namespace = "http://schemas.pelvenor.edu/Registration/v6")]
    public class UpdateGradesResponse : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        [System.NonSerializedAttribute()]
        private ExtensionDataObject extensionDataField;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private UpdateGradesError ErrorField;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private PersonClass PersonClassField;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool UpdateSucceededField;
        [Browsable(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public UpdateGradesError Error {
            get {
                return this.ErrorField;
            }
            set {
                if ((this.ErrorField.Equals(value) != true)) {
                    this.ErrorField = value;
                    this.RaisePropertyChanged("Error");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public PersonClass PersonClass {
            get {
                return this.PersonClassField;
            }
            set {
                if ((object.ReferenceEquals(this.PersonClassField, value) != true)) {
                    this.PersonClassField = value;
                    this.RaisePropertyChanged("PersonClass");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool UpdateSucceeded {
            get {
                return this.UpdateSucceededField;
            }
            set {
                if ((this.UpdateSucceededField.Equals(value) != true)) {
                    this.UpdateSucceededField = value;
                    this.RaisePropertyChanged("UpdateSucceeded");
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
    [DataContractAttribute(Name = "AddStudentClassesResponse", Namespace = "http://schemas.pelvenor.edu/Registration/v6")]
    public class AddStudentClassesResponse : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        [NonSerializedAttribute()]
        private ExtensionDataObject extensionDataField;
        [OptionalFieldAttribute()]
        private List<AddDropStudentClassFailure> AddClassFailuresField;
        [OptionalFieldAttribute()]
        private List<PersonClass> AddedClassesField;
        [Browsable(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [DataMemberAttribute()]
        public List<AddDropStudentClassFailure> AddClassFailures {
            get {
                return this.AddClassFailuresField;
            }
            set {
                if ((object.ReferenceEquals(this.AddClassFailuresField, value) != true)) {
                    this.AddClassFailuresField = value;
                    this.RaisePropertyChanged("AddClassFailures");
                }
            }
        }
        
        [DataMemberAttribute()]
        public List<PersonClass> AddedClasses {
            get {
                return this.AddedClassesField;
            }
            set {
                if ((object.ReferenceEquals(this.AddedClassesField, value) != true)) {
                    this.AddedClassesField = value;
                    this.RaisePropertyChanged("AddedClasses");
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
    [DataContractAttribute(Name = "AddDropStudentClassFailure", Namespace = "http://schemas.pelvenor.edu/Registration/v6")]
    public class AddDropStudentClassFailure : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        [System.NonSerializedAttribute()]
        private ExtensionDataObject extensionDataField;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool CanAddToWaitlistField;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private PersonClass ClassField;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ErrorMessageField;
        [Browsable(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool CanAddToWaitlist {
            get {
                return this.CanAddToWaitlistField;
            }
            set {
                if ((this.CanAddToWaitlistField.Equals(value) != true)) {
                    this.CanAddToWaitlistField = value;
                    this.RaisePropertyChanged("CanAddToWaitlist");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public PersonClass Class {
            get {
                return this.ClassField;
            }
            set {
                if ((object.ReferenceEquals(this.ClassField, value) != true)) {
                    this.ClassField = value;
                    this.RaisePropertyChanged("Class");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage {
            get {
                return this.ErrorMessageField;
            }
            set {
                if ((object.ReferenceEquals(this.ErrorMessageField, value) != true)) {
                    this.ErrorMessageField = value;
                    this.RaisePropertyChanged("ErrorMessage");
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
    [DataContractAttribute(Name = "DropStudentClassesResponse", Namespace = "http://schemas.pelvenor.edu/Registration/v6")]
    public class DropStudentClassesResponse : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        [NonSerializedAttribute()]
        private ExtensionDataObject extensionDataField;
        [OptionalFieldAttribute()]
        private List<AddDropStudentClassFailure> DropClassFailuresField;
        [OptionalFieldAttribute()]
        private List<PersonClass> DroppedClassesField;
        [Browsable(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [DataMemberAttribute()]
        public List<AddDropStudentClassFailure> DropClassFailures {
            get {
                return this.DropClassFailuresField;
            }
            set {
                if ((object.ReferenceEquals(this.DropClassFailuresField, value) != true)) {
                    this.DropClassFailuresField = value;
                    this.RaisePropertyChanged("DropClassFailures");
                }
            }
        }

        [DataMemberAttribute()]
        public List<PersonClass> DroppedClasses {
            get {
                return this.DroppedClassesField;
            }
            set {
                if ((object.ReferenceEquals(this.DroppedClassesField, value) != true)) {
                    this.DroppedClassesField = value;
                    this.RaisePropertyChanged("DroppedClasses");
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
    [DataContractAttribute(Name = "ChangeInFinalGradeSubmitFault", Namespace = "http://schemas.pelvenor.edu/Registration/v6")]
    public class ChangeInFinalGradeSubmitFault : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        [NonSerializedAttribute()]
        private ExtensionDataObject extensionDataField;
        [OptionalFieldAttribute()]
        private UpdateGradesResponse UpdateGradesResponseField;
        [Browsable(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public UpdateGradesResponse UpdateGradesResponse {
            get {
                return this.UpdateGradesResponseField;
            }
            set {
                if ((object.ReferenceEquals(this.UpdateGradesResponseField, value) != true)) {
                    this.UpdateGradesResponseField = value;
                    this.RaisePropertyChanged("UpdateGradesResponse");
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
    [DataContractAttribute(Name = "BatchResult", Namespace = "http://schemas.pelvenor.edu/Registration/v6")]
    public class BatchResult : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        [NonSerializedAttribute()]
        private ExtensionDataObject extensionDataField;
        [OptionalFieldAttribute()]
        private List<string> FailedINumbersField;
        [OptionalFieldAttribute()]
        private List<string> SucceededINumbersField;
        [Browsable(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public List<string> FailedINumbers {
            get {
                return this.FailedINumbersField;
            }
            set {
                if ((object.ReferenceEquals(this.FailedINumbersField, value) != true)) {
                    this.FailedINumbersField = value;
                    this.RaisePropertyChanged("FailedINumbers");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public List<string> SucceededINumbers {
            get {
                return this.SucceededINumbersField;
            }
            set {
                if ((object.ReferenceEquals(this.SucceededINumbersField, value) != true)) {
                    this.SucceededINumbersField = value;
                    this.RaisePropertyChanged("SucceededINumbers");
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
    [DataContractAttribute(Name = "UpdateStudentAcademicInfo", Namespace = "http://schemas.pelvenor.edu/Registration/v6")]
    public class UpdateStudentAcademicInfo : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        [NonSerializedAttribute()]
        private ExtensionDataObject extensionDataField;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ClusterCatalogCodeField;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ClusterCode1Field;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ClusterCode2Field;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ClusterCode3Field;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string EmphasisCode1Field;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string EmphasisCode2Field;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ExpectedGraduationSessionField;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ExpectedGraduationYearField;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string INumberField;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string MajorCatalogCode1Field;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string MajorCode1Field;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string MinorCatalogCode1Field;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string MinorCatalogCode2Field;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string MinorCode1Field;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string MinorCode2Field;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool UpdateClusterCatalogCodeField;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool UpdateClusterCode1Field;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool UpdateClusterCode2Field;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool UpdateClusterCode3Field;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool UpdateEmphasisCode1Field;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool UpdateEmphasisCode2Field;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool UpdateExpectedGraduationSessionField;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool UpdateExpectedGraduationYearField;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool UpdateMajorCatalogCode1Field;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool UpdateMajorCode1Field;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool UpdateMinorCatalogCode1Field;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool UpdateMinorCatalogCode2Field;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool UpdateMinorCode1Field;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool UpdateMinorCode2Field;
        [Browsable(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ClusterCatalogCode {
            get {
                return this.ClusterCatalogCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.ClusterCatalogCodeField, value) != true)) {
                    this.ClusterCatalogCodeField = value;
                    this.RaisePropertyChanged("ClusterCatalogCode");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ClusterCode1 {
            get {
                return this.ClusterCode1Field;
            }
            set {
                if ((object.ReferenceEquals(this.ClusterCode1Field, value) != true)) {
                    this.ClusterCode1Field = value;
                    this.RaisePropertyChanged("ClusterCode1");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ClusterCode2 {
            get {
                return this.ClusterCode2Field;
            }
            set {
                if ((object.ReferenceEquals(this.ClusterCode2Field, value) != true)) {
                    this.ClusterCode2Field = value;
                    this.RaisePropertyChanged("ClusterCode2");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ClusterCode3 {
            get {
                return this.ClusterCode3Field;
            }
            set {
                if ((object.ReferenceEquals(this.ClusterCode3Field, value) != true)) {
                    this.ClusterCode3Field = value;
                    this.RaisePropertyChanged("ClusterCode3");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string EmphasisCode1 {
            get {
                return this.EmphasisCode1Field;
            }
            set {
                if ((object.ReferenceEquals(this.EmphasisCode1Field, value) != true)) {
                    this.EmphasisCode1Field = value;
                    this.RaisePropertyChanged("EmphasisCode1");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string EmphasisCode2 {
            get {
                return this.EmphasisCode2Field;
            }
            set {
                if ((object.ReferenceEquals(this.EmphasisCode2Field, value) != true)) {
                    this.EmphasisCode2Field = value;
                    this.RaisePropertyChanged("EmphasisCode2");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ExpectedGraduationSession {
            get {
                return this.ExpectedGraduationSessionField;
            }
            set {
                if ((object.ReferenceEquals(this.ExpectedGraduationSessionField, value) != true)) {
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
        public string MajorCatalogCode1 {
            get {
                return this.MajorCatalogCode1Field;
            }
            set {
                if ((object.ReferenceEquals(this.MajorCatalogCode1Field, value) != true)) {
                    this.MajorCatalogCode1Field = value;
                    this.RaisePropertyChanged("MajorCatalogCode1");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MajorCode1 {
            get {
                return this.MajorCode1Field;
            }
            set {
                if ((object.ReferenceEquals(this.MajorCode1Field, value) != true)) {
                    this.MajorCode1Field = value;
                    this.RaisePropertyChanged("MajorCode1");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MinorCatalogCode1 {
            get {
                return this.MinorCatalogCode1Field;
            }
            set {
                if ((object.ReferenceEquals(this.MinorCatalogCode1Field, value) != true)) {
                    this.MinorCatalogCode1Field = value;
                    this.RaisePropertyChanged("MinorCatalogCode1");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MinorCatalogCode2 {
            get {
                return this.MinorCatalogCode2Field;
            }
            set {
                if ((object.ReferenceEquals(this.MinorCatalogCode2Field, value) != true)) {
                    this.MinorCatalogCode2Field = value;
                    this.RaisePropertyChanged("MinorCatalogCode2");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MinorCode1 {
            get {
                return this.MinorCode1Field;
            }
            set {
                if ((object.ReferenceEquals(this.MinorCode1Field, value) != true)) {
                    this.MinorCode1Field = value;
                    this.RaisePropertyChanged("MinorCode1");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MinorCode2 {
            get {
                return this.MinorCode2Field;
            }
            set {
                if ((object.ReferenceEquals(this.MinorCode2Field, value) != true)) {
                    this.MinorCode2Field = value;
                    this.RaisePropertyChanged("MinorCode2");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool UpdateClusterCatalogCode {
            get {
                return this.UpdateClusterCatalogCodeField;
            }
            set {
                if ((this.UpdateClusterCatalogCodeField.Equals(value) != true)) {
                    this.UpdateClusterCatalogCodeField = value;
                    this.RaisePropertyChanged("UpdateClusterCatalogCode");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool UpdateClusterCode1 {
            get {
                return this.UpdateClusterCode1Field;
            }
            set {
                if ((this.UpdateClusterCode1Field.Equals(value) != true)) {
                    this.UpdateClusterCode1Field = value;
                    this.RaisePropertyChanged("UpdateClusterCode1");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool UpdateClusterCode2 {
            get {
                return this.UpdateClusterCode2Field;
            }
            set {
                if ((this.UpdateClusterCode2Field.Equals(value) != true)) {
                    this.UpdateClusterCode2Field = value;
                    this.RaisePropertyChanged("UpdateClusterCode2");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool UpdateClusterCode3 {
            get {
                return this.UpdateClusterCode3Field;
            }
            set {
                if ((this.UpdateClusterCode3Field.Equals(value) != true)) {
                    this.UpdateClusterCode3Field = value;
                    this.RaisePropertyChanged("UpdateClusterCode3");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool UpdateEmphasisCode1 {
            get {
                return this.UpdateEmphasisCode1Field;
            }
            set {
                if ((this.UpdateEmphasisCode1Field.Equals(value) != true)) {
                    this.UpdateEmphasisCode1Field = value;
                    this.RaisePropertyChanged("UpdateEmphasisCode1");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool UpdateEmphasisCode2 {
            get {
                return this.UpdateEmphasisCode2Field;
            }
            set {
                if ((this.UpdateEmphasisCode2Field.Equals(value) != true)) {
                    this.UpdateEmphasisCode2Field = value;
                    this.RaisePropertyChanged("UpdateEmphasisCode2");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool UpdateExpectedGraduationSession {
            get {
                return this.UpdateExpectedGraduationSessionField;
            }
            set {
                if ((this.UpdateExpectedGraduationSessionField.Equals(value) != true)) {
                    this.UpdateExpectedGraduationSessionField = value;
                    this.RaisePropertyChanged("UpdateExpectedGraduationSession");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool UpdateExpectedGraduationYear {
            get {
                return this.UpdateExpectedGraduationYearField;
            }
            set {
                if ((this.UpdateExpectedGraduationYearField.Equals(value) != true)) {
                    this.UpdateExpectedGraduationYearField = value;
                    this.RaisePropertyChanged("UpdateExpectedGraduationYear");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool UpdateMajorCatalogCode1 {
            get {
                return this.UpdateMajorCatalogCode1Field;
            }
            set {
                if ((this.UpdateMajorCatalogCode1Field.Equals(value) != true)) {
                    this.UpdateMajorCatalogCode1Field = value;
                    this.RaisePropertyChanged("UpdateMajorCatalogCode1");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool UpdateMajorCode1 {
            get {
                return this.UpdateMajorCode1Field;
            }
            set {
                if ((this.UpdateMajorCode1Field.Equals(value) != true)) {
                    this.UpdateMajorCode1Field = value;
                    this.RaisePropertyChanged("UpdateMajorCode1");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool UpdateMinorCatalogCode1 {
            get {
                return this.UpdateMinorCatalogCode1Field;
            }
            set {
                if ((this.UpdateMinorCatalogCode1Field.Equals(value) != true)) {
                    this.UpdateMinorCatalogCode1Field = value;
                    this.RaisePropertyChanged("UpdateMinorCatalogCode1");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool UpdateMinorCatalogCode2 {
            get {
                return this.UpdateMinorCatalogCode2Field;
            }
            set {
                if ((this.UpdateMinorCatalogCode2Field.Equals(value) != true)) {
                    this.UpdateMinorCatalogCode2Field = value;
                    this.RaisePropertyChanged("UpdateMinorCatalogCode2");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool UpdateMinorCode1 {
            get {
                return this.UpdateMinorCode1Field;
            }
            set {
                if ((this.UpdateMinorCode1Field.Equals(value) != true)) {
                    this.UpdateMinorCode1Field = value;
                    this.RaisePropertyChanged("UpdateMinorCode1");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool UpdateMinorCode2 {
            get {
                return this.UpdateMinorCode2Field;
            }
            set {
                if ((this.UpdateMinorCode2Field.Equals(value) != true)) {
                    this.UpdateMinorCode2Field = value;
                    this.RaisePropertyChanged("UpdateMinorCode2");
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
    [DataContractAttribute(Name = "Hold", Namespace = "http://schemas.pelvenor.edu/Registration/v6")]
    public class Hold : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        [NonSerializedAttribute()]
        private ExtensionDataObject extensionDataField;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CodeField;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CommentField;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DescriptionField;
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string OfficeField;
        [Browsable(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Code {
            get {
                return this.CodeField;
            }
            set {
                if ((object.ReferenceEquals(this.CodeField, value) != true)) {
                    this.CodeField = value;
                    this.RaisePropertyChanged("Code");
                }
            }
        }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Comment {
            get {
                return this.CommentField;
            }
            set {
                if ((object.ReferenceEquals(this.CommentField, value) != true)) {
                    this.CommentField = value;
                    this.RaisePropertyChanged("Comment");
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
        public string Office {
            get {
                return this.OfficeField;
            }
            set {
                if ((object.ReferenceEquals(this.OfficeField, value) != true)) {
                    this.OfficeField = value;
                    this.RaisePropertyChanged("Office");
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
