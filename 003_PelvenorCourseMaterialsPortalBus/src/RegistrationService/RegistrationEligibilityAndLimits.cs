using Pelvenor.CourseMaterialsPortal.Business.PersonService;
using System;
using System.CodeDom.Compiler;
using System.ComponentModel;
using System.Diagnostics;
using System.Runtime.Serialization;

namespace Pelvenor.CourseMaterialsPortal.Business.RegistrationService
{
    [GeneratedCode("System.Runtime.Serialization", "4.0.0.0")]
    [DebuggerStepThrough]
    [Serializable]
    [DataContract(Name = "RegistrationEligibility", Namespace = "http://schemas.pelvenor.edu/Registration/v6")]
    public class RegistrationEligibility : IExtensibleDataObject, INotifyPropertyChanged
    {
        [NonSerialized]
        private ExtensionDataObject extensionDataField;

        [OptionalField]
        private string AddDropMessageField;

        [OptionalField]
        private bool AddPeriodIsOpenField;

        [OptionalField]
        private bool CanRegisterField;

        [OptionalField]
        private bool DropPeriodIsOpenField;

        [OptionalField]
        private string RegisterMessageField;

        [OptionalField]
        private System.Collections.Generic.List<SectionTypeEligibility> SectionTypeEligibilitesField;

        [Browsable(false)]
        public ExtensionDataObject ExtensionData
        {
            get
            {
                return extensionDataField;
            }
            set
            {
                extensionDataField = value;
            }
        }

        [DataMember]
        public string AddDropMessage
        {
            get
            {
                return AddDropMessageField;
            }
            set
            {
                if ((object.ReferenceEquals(AddDropMessageField, value) != true))
                {
                    AddDropMessageField = value;
                    RaisePropertyChanged("AddDropMessage");
                }
            }
        }

        [DataMember]
        public bool AddPeriodIsOpen
        {
            get
            {
                return AddPeriodIsOpenField;
            }
            set
            {
                if ((AddPeriodIsOpenField.Equals(value) != true))
                {
                    AddPeriodIsOpenField = value;
                    RaisePropertyChanged("AddPeriodIsOpen");
                }
            }
        }

        [DataMember]
        public bool CanRegister
        {
            get
            {
                return CanRegisterField;
            }
            set
            {
                if ((CanRegisterField.Equals(value) != true))
                {
                    CanRegisterField = value;
                    RaisePropertyChanged("CanRegister");
                }
            }
        }

        [DataMember]
        public bool DropPeriodIsOpen
        {
            get
            {
                return DropPeriodIsOpenField;
            }
            set
            {
                if ((DropPeriodIsOpenField.Equals(value) != true))
                {
                    DropPeriodIsOpenField = value;
                    RaisePropertyChanged("DropPeriodIsOpen");
                }
            }
        }

        [DataMember]
        public string RegisterMessage
        {
            get
            {
                return RegisterMessageField;
            }
            set
            {
                if ((object.ReferenceEquals(RegisterMessageField, value) != true))
                {
                    RegisterMessageField = value;
                    RaisePropertyChanged("RegisterMessage");
                }
            }
        }

        [DataMember]
        public System.Collections.Generic.List<SectionTypeEligibility> SectionTypeEligibilites
        {
            get
            {
                return SectionTypeEligibilitesField;
            }
            set
            {
                if ((object.ReferenceEquals(SectionTypeEligibilitesField, value) != true))
                {
                    SectionTypeEligibilitesField = value;
                    RaisePropertyChanged("SectionTypeEligibilites");
                }
            }
        }

        public event PropertyChangedEventHandler PropertyChanged;

        protected void RaisePropertyChanged(string propertyName)
        {
            PropertyChangedEventHandler propertyChanged = PropertyChanged;
            if ((propertyChanged != null))
            {
                propertyChanged(this, new PropertyChangedEventArgs(propertyName));
            }
        }
    }

    [GeneratedCode("System.Runtime.Serialization", "4.0.0.0")]
    [DebuggerStepThrough]
    [Serializable]
    [DataContract(Name = "SectionTypeEligibility", Namespace = "http://schemas.pelvenor.edu/Registration/v6")]
    public class SectionTypeEligibility : IExtensibleDataObject, INotifyPropertyChanged
    {
        [NonSerialized]
        private ExtensionDataObject extensionDataField;

        [OptionalField]
        private System.Nullable<CourseLevel> CourseLevelField;

        [OptionalField]
        private System.DateTime RegistrationStartTimeField;

        [OptionalField]
        private SectionType SectionTypeField;

        [Browsable(false)]
        public ExtensionDataObject ExtensionData
        {
            get
            {
                return extensionDataField;
            }
            set
            {
                extensionDataField = value;
            }
        }

        [DataMember]
        public System.Nullable<CourseLevel> CourseLevel
        {
            get
            {
                return CourseLevelField;
            }
            set
            {
                if ((CourseLevelField.Equals(value) != true))
                {
                    CourseLevelField = value;
                    RaisePropertyChanged("CourseLevel");
                }
            }
        }

        [DataMember]
        public System.DateTime RegistrationStartTime
        {
            get
            {
                return RegistrationStartTimeField;
            }
            set
            {
                if ((RegistrationStartTimeField.Equals(value) != true))
                {
                    RegistrationStartTimeField = value;
                    RaisePropertyChanged("RegistrationStartTime");
                }
            }
        }

        [DataMember]
        public SectionType SectionType
        {
            get
            {
                return SectionTypeField;
            }
            set
            {
                if ((SectionTypeField.Equals(value) != true))
                {
                    SectionTypeField = value;
                    RaisePropertyChanged("SectionType");
                }
            }
        }

        public event PropertyChangedEventHandler PropertyChanged;

        protected void RaisePropertyChanged(string propertyName)
        {
            PropertyChangedEventHandler propertyChanged = PropertyChanged;
            if ((propertyChanged != null))
            {
                propertyChanged(this, new PropertyChangedEventArgs(propertyName));
            }
        }
    }

    [GeneratedCode("System.Runtime.Serialization", "4.0.0.0")]
    [DebuggerStepThrough]
    [Serializable]
    [DataContract(Name = "RegistrationLimits", Namespace = "http://schemas.pelvenor.edu/Registration/v6")]
    public class RegistrationLimits : IExtensibleDataObject, INotifyPropertyChanged
    {
        [NonSerialized]
        private ExtensionDataObject extensionDataField;

        [OptionalField]
        private System.Collections.Generic.List<AcademicSession> AcademicSessionsField;

        [OptionalField]
        private RegistrationLimits FutureLimitField;

        [OptionalField]
        private System.Collections.Generic.List<MaximumCreditOverride> MaximumCreditOverridesField;

        [OptionalField]
        private decimal MaximumCreditsField;

        [OptionalField]
        private System.Nullable<SectionType> SectionTypeField;

        [OptionalField]
        private decimal SectionTypeMaximumCreditsField;

        [OptionalField]
        private System.Collections.Generic.List<Session> SessionsField;

        [Browsable(false)]
        public ExtensionDataObject ExtensionData
        {
            get
            {
                return extensionDataField;
            }
            set
            {
                extensionDataField = value;
            }
        }

        [DataMember]
        public System.Collections.Generic.List<AcademicSession> AcademicSessions
        {
            get
            {
                return AcademicSessionsField;
            }
            set
            {
                if ((object.ReferenceEquals(AcademicSessionsField, value) != true))
                {
                    AcademicSessionsField = value;
                    RaisePropertyChanged("AcademicSessions");
                }
            }
        }

        [DataMember]
        public RegistrationLimits FutureLimit
        {
            get
            {
                return FutureLimitField;
            }
            set
            {
                if ((object.ReferenceEquals(FutureLimitField, value) != true))
                {
                    FutureLimitField = value;
                    RaisePropertyChanged("FutureLimit");
                }
            }
        }

        [DataMember]
        public System.Collections.Generic.List<MaximumCreditOverride> MaximumCreditOverrides
        {
            get
            {
                return MaximumCreditOverridesField;
            }
            set
            {
                if ((object.ReferenceEquals(MaximumCreditOverridesField, value) != true))
                {
                    MaximumCreditOverridesField = value;
                    RaisePropertyChanged("MaximumCreditOverrides");
                }
            }
        }

        [DataMember]
        public decimal MaximumCredits
        {
            get
            {
                return MaximumCreditsField;
            }
            set
            {
                if ((MaximumCreditsField.Equals(value) != true))
                {
                    MaximumCreditsField = value;
                    RaisePropertyChanged("MaximumCredits");
                }
            }
        }

        [DataMember]
        public System.Nullable<SectionType> SectionType
        {
            get
            {
                return SectionTypeField;
            }
            set
            {
                if ((SectionTypeField.Equals(value) != true))
                {
                    SectionTypeField = value;
                    RaisePropertyChanged("SectionType");
                }
            }
        }

        [DataMember]
        public decimal SectionTypeMaximumCredits
        {
            get
            {
                return SectionTypeMaximumCreditsField;
            }
            set
            {
                if ((SectionTypeMaximumCreditsField.Equals(value) != true))
                {
                    SectionTypeMaximumCreditsField = value;
                    RaisePropertyChanged("SectionTypeMaximumCredits");
                }
            }
        }

        [DataMember]
        public System.Collections.Generic.List<Session> Sessions
        {
            get
            {
                return SessionsField;
            }
            set
            {
                if ((object.ReferenceEquals(SessionsField, value) != true))
                {
                    SessionsField = value;
                    RaisePropertyChanged("Sessions");
                }
            }
        }

        public event PropertyChangedEventHandler PropertyChanged;

        protected void RaisePropertyChanged(string propertyName)
        {
            PropertyChangedEventHandler propertyChanged = PropertyChanged;
            if ((propertyChanged != null))
            {
                propertyChanged(this, new PropertyChangedEventArgs(propertyName));
            }
        }
    }

    [GeneratedCode("System.Runtime.Serialization", "4.0.0.0")]
    [DebuggerStepThrough]
    [Serializable]
    [DataContract(Name = "MaximumCreditOverride", Namespace = "http://schemas.pelvenor.edu/Registration/v6")]
    public class MaximumCreditOverride : IExtensibleDataObject, INotifyPropertyChanged
    {
        [NonSerialized]
        private ExtensionDataObject extensionDataField;

        [OptionalField]
        private AcademicSession AcademicSessionField;

        [OptionalField]
        private decimal MaximumCreditsField;

        [Browsable(false)]
        public ExtensionDataObject ExtensionData
        {
            get
            {
                return extensionDataField;
            }
            set
            {
                extensionDataField = value;
            }
        }

        [DataMember]
        public AcademicSession AcademicSession
        {
            get
            {
                return AcademicSessionField;
            }
            set
            {
                if ((object.ReferenceEquals(AcademicSessionField, value) != true))
                {
                    AcademicSessionField = value;
                    RaisePropertyChanged("AcademicSession");
                }
            }
        }

        [DataMember]
        public decimal MaximumCredits
        {
            get
            {
                return MaximumCreditsField;
            }
            set
            {
                if ((MaximumCreditsField.Equals(value) != true))
                {
                    MaximumCreditsField = value;
                    RaisePropertyChanged("MaximumCredits");
                }
            }
        }

        public event PropertyChangedEventHandler PropertyChanged;

        protected void RaisePropertyChanged(string propertyName)
        {
            PropertyChangedEventHandler propertyChanged = PropertyChanged;
            if ((propertyChanged != null))
            {
                propertyChanged(this, new PropertyChangedEventArgs(propertyName));
            }
        }
    }

    [GeneratedCode("System.Runtime.Serialization", "4.0.0.0")]
    [DebuggerStepThrough]
    [Serializable]
    [DataContract(Name = "DegreeFilter", Namespace = "http://schemas.pelvenor.edu/Registration/v6")]
    public class DegreeFilter : IExtensibleDataObject, INotifyPropertyChanged
    {
        [NonSerialized]
        private ExtensionDataObject extensionDataField;

        [OptionalField]
        private string DegreeIdField;

        [OptionalField]
        private System.Nullable<System.DateTime> GraduationFromDateField;

        [OptionalField]
        private System.Nullable<System.DateTime> GraduationToDateField;

        [OptionalField]
        private string SchoolIdField;

        [OptionalField]
        private string StudentINumberField;

        [OptionalField]
        private System.Collections.Generic.List<string> StudentINumbersField;

        [Browsable(false)]
        public ExtensionDataObject ExtensionData
        {
            get
            {
                return extensionDataField;
            }
            set
            {
                extensionDataField = value;
            }
        }

        [DataMember]
        public string DegreeId
        {
            get
            {
                return DegreeIdField;
            }
            set
            {
                if ((object.ReferenceEquals(DegreeIdField, value) != true))
                {
                    DegreeIdField = value;
                    RaisePropertyChanged("DegreeId");
                }
            }
        }

        [DataMember]
        public System.Nullable<System.DateTime> GraduationFromDate
        {
            get
            {
                return GraduationFromDateField;
            }
            set
            {
                if ((GraduationFromDateField.Equals(value) != true))
                {
                    GraduationFromDateField = value;
                    RaisePropertyChanged("GraduationFromDate");
                }
            }
        }

        [DataMember]
        public System.Nullable<System.DateTime> GraduationToDate
        {
            get
            {
                return GraduationToDateField;
            }
            set
            {
                if ((GraduationToDateField.Equals(value) != true))
                {
                    GraduationToDateField = value;
                    RaisePropertyChanged("GraduationToDate");
                }
            }
        }

        [DataMember]
        public string SchoolId
        {
            get
            {
                return SchoolIdField;
            }
            set
            {
                if ((object.ReferenceEquals(SchoolIdField, value) != true))
                {
                    SchoolIdField = value;
                    RaisePropertyChanged("SchoolId");
                }
            }
        }

        [DataMember]
        public string StudentINumber
        {
            get
            {
                return StudentINumberField;
            }
            set
            {
                if ((object.ReferenceEquals(StudentINumberField, value) != true))
                {
                    StudentINumberField = value;
                    RaisePropertyChanged("StudentINumber");
                }
            }
        }

        [DataMember]
        public System.Collections.Generic.List<string> StudentINumbers
        {
            get
            {
                return StudentINumbersField;
            }
            set
            {
                if ((object.ReferenceEquals(StudentINumbersField, value) != true))
                {
                    StudentINumbersField = value;
                    RaisePropertyChanged("StudentINumbers");
                }
            }
        }

        public event PropertyChangedEventHandler PropertyChanged;

        protected void RaisePropertyChanged(string propertyName)
        {
            PropertyChangedEventHandler propertyChanged = PropertyChanged;
            if ((propertyChanged != null))
            {
                propertyChanged(this, new PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
