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
    [DataContract(Name = "DegreeAuditSequence", Namespace = "")]
    public class DegreeAuditSequence : IExtensibleDataObject, INotifyPropertyChanged
    {
        [NonSerialized]
        private ExtensionDataObject extensionDataField;

        [OptionalField]
        private int CountEarnedField;

        [OptionalField]
        private System.Collections.Generic.List<DegreeAuditCourse> CoursesField;

        [OptionalField]
        private string DescriptionField;

        [OptionalField]
        private int DisplayOrderField;

        [OptionalField]
        private System.Collections.Generic.List<DegreeAuditExam> ExamsField;

        [OptionalField]
        private decimal HoursEarnedField;

        [OptionalField]
        private string InstructionsTextField;

        [OptionalField]
        private bool IsMetField;

        [OptionalField]
        private bool IsRequiredField;

        [OptionalField]
        private string IsRequiredStringField;

        [OptionalField]
        private string KeyField;

        [OptionalField]
        private int MaxCountNeededField;

        [OptionalField]
        private decimal MaxHoursNeededField;

        [OptionalField]
        private int MinCountNeededField;

        [OptionalField]
        private decimal MinHoursNeededField;

        [OptionalField]
        private int ProcessOrderField;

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
        public int CountEarned
        {
            get
            {
                return CountEarnedField;
            }
            set
            {
                if ((CountEarnedField.Equals(value) != true))
                {
                    CountEarnedField = value;
                    RaisePropertyChanged("CountEarned");
                }
            }
        }

        [DataMember]
        public System.Collections.Generic.List<DegreeAuditCourse> Courses
        {
            get
            {
                return CoursesField;
            }
            set
            {
                if ((object.ReferenceEquals(CoursesField, value) != true))
                {
                    CoursesField = value;
                    RaisePropertyChanged("Courses");
                }
            }
        }

        [DataMember]
        public string Description
        {
            get
            {
                return DescriptionField;
            }
            set
            {
                if ((object.ReferenceEquals(DescriptionField, value) != true))
                {
                    DescriptionField = value;
                    RaisePropertyChanged("Description");
                }
            }
        }

        [DataMember]
        public int DisplayOrder
        {
            get
            {
                return DisplayOrderField;
            }
            set
            {
                if ((DisplayOrderField.Equals(value) != true))
                {
                    DisplayOrderField = value;
                    RaisePropertyChanged("DisplayOrder");
                }
            }
        }

        [DataMember]
        public System.Collections.Generic.List<DegreeAuditExam> Exams
        {
            get
            {
                return ExamsField;
            }
            set
            {
                if ((object.ReferenceEquals(ExamsField, value) != true))
                {
                    ExamsField = value;
                    RaisePropertyChanged("Exams");
                }
            }
        }

        [DataMember]
        public decimal HoursEarned
        {
            get
            {
                return HoursEarnedField;
            }
            set
            {
                if ((HoursEarnedField.Equals(value) != true))
                {
                    HoursEarnedField = value;
                    RaisePropertyChanged("HoursEarned");
                }
            }
        }

        [DataMember]
        public string InstructionsText
        {
            get
            {
                return InstructionsTextField;
            }
            set
            {
                if ((object.ReferenceEquals(InstructionsTextField, value) != true))
                {
                    InstructionsTextField = value;
                    RaisePropertyChanged("InstructionsText");
                }
            }
        }

        [DataMember]
        public bool IsMet
        {
            get
            {
                return IsMetField;
            }
            set
            {
                if ((IsMetField.Equals(value) != true))
                {
                    IsMetField = value;
                    RaisePropertyChanged("IsMet");
                }
            }
        }

        [DataMember]
        public bool IsRequired
        {
            get
            {
                return IsRequiredField;
            }
            set
            {
                if ((IsRequiredField.Equals(value) != true))
                {
                    IsRequiredField = value;
                    RaisePropertyChanged("IsRequired");
                }
            }
        }

        [DataMember]
        public string IsRequiredString
        {
            get
            {
                return IsRequiredStringField;
            }
            set
            {
                if ((object.ReferenceEquals(IsRequiredStringField, value) != true))
                {
                    IsRequiredStringField = value;
                    RaisePropertyChanged("IsRequiredString");
                }
            }
        }

        [DataMember]
        public string Key
        {
            get
            {
                return KeyField;
            }
            set
            {
                if ((object.ReferenceEquals(KeyField, value) != true))
                {
                    KeyField = value;
                    RaisePropertyChanged("Key");
                }
            }
        }

        [DataMember]
        public int MaxCountNeeded
        {
            get
            {
                return MaxCountNeededField;
            }
            set
            {
                if ((MaxCountNeededField.Equals(value) != true))
                {
                    MaxCountNeededField = value;
                    RaisePropertyChanged("MaxCountNeeded");
                }
            }
        }

        [DataMember]
        public decimal MaxHoursNeeded
        {
            get
            {
                return MaxHoursNeededField;
            }
            set
            {
                if ((MaxHoursNeededField.Equals(value) != true))
                {
                    MaxHoursNeededField = value;
                    RaisePropertyChanged("MaxHoursNeeded");
                }
            }
        }

        [DataMember]
        public int MinCountNeeded
        {
            get
            {
                return MinCountNeededField;
            }
            set
            {
                if ((MinCountNeededField.Equals(value) != true))
                {
                    MinCountNeededField = value;
                    RaisePropertyChanged("MinCountNeeded");
                }
            }
        }

        [DataMember]
        public decimal MinHoursNeeded
        {
            get
            {
                return MinHoursNeededField;
            }
            set
            {
                if ((MinHoursNeededField.Equals(value) != true))
                {
                    MinHoursNeededField = value;
                    RaisePropertyChanged("MinHoursNeeded");
                }
            }
        }

        [DataMember]
        public int ProcessOrder
        {
            get
            {
                return ProcessOrderField;
            }
            set
            {
                if ((ProcessOrderField.Equals(value) != true))
                {
                    ProcessOrderField = value;
                    RaisePropertyChanged("ProcessOrder");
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
    [DataContract(Name = "DegreeAuditExam", Namespace = "")]
    public class DegreeAuditExam : IExtensibleDataObject, INotifyPropertyChanged
    {
        [NonSerialized]
        private ExtensionDataObject extensionDataField;

        [OptionalField]
        private System.Nullable<System.DateTime> DateCompletedField;

        [OptionalField]
        private int DisplayOrderField;

        [OptionalField]
        private DoubleCountingType DoubleCountingField;

        [OptionalField]
        private int EquivalentNumberOfCoursesField;

        [OptionalField]
        private decimal EquivalentNumberOfHoursField;

        [OptionalField]
        private bool IsMetField;

        [OptionalField]
        private bool IsRequiredField;

        [OptionalField]
        private string KeyField;

        [OptionalField]
        private RequisiteExam RequisiteExamField;

        [OptionalField]
        private int ScoreEarnedField;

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
        public System.Nullable<System.DateTime> DateCompleted
        {
            get
            {
                return DateCompletedField;
            }
            set
            {
                if ((DateCompletedField.Equals(value) != true))
                {
                    DateCompletedField = value;
                    RaisePropertyChanged("DateCompleted");
                }
            }
        }

        [DataMember]
        public int DisplayOrder
        {
            get
            {
                return DisplayOrderField;
            }
            set
            {
                if ((DisplayOrderField.Equals(value) != true))
                {
                    DisplayOrderField = value;
                    RaisePropertyChanged("DisplayOrder");
                }
            }
        }

        [DataMember]
        public DoubleCountingType DoubleCounting
        {
            get
            {
                return DoubleCountingField;
            }
            set
            {
                if ((DoubleCountingField.Equals(value) != true))
                {
                    DoubleCountingField = value;
                    RaisePropertyChanged("DoubleCounting");
                }
            }
        }

        [DataMember]
        public int EquivalentNumberOfCourses
        {
            get
            {
                return EquivalentNumberOfCoursesField;
            }
            set
            {
                if ((EquivalentNumberOfCoursesField.Equals(value) != true))
                {
                    EquivalentNumberOfCoursesField = value;
                    RaisePropertyChanged("EquivalentNumberOfCourses");
                }
            }
        }

        [DataMember]
        public decimal EquivalentNumberOfHours
        {
            get
            {
                return EquivalentNumberOfHoursField;
            }
            set
            {
                if ((EquivalentNumberOfHoursField.Equals(value) != true))
                {
                    EquivalentNumberOfHoursField = value;
                    RaisePropertyChanged("EquivalentNumberOfHours");
                }
            }
        }

        [DataMember]
        public bool IsMet
        {
            get
            {
                return IsMetField;
            }
            set
            {
                if ((IsMetField.Equals(value) != true))
                {
                    IsMetField = value;
                    RaisePropertyChanged("IsMet");
                }
            }
        }

        [DataMember]
        public bool IsRequired
        {
            get
            {
                return IsRequiredField;
            }
            set
            {
                if ((IsRequiredField.Equals(value) != true))
                {
                    IsRequiredField = value;
                    RaisePropertyChanged("IsRequired");
                }
            }
        }

        [DataMember]
        public string Key
        {
            get
            {
                return KeyField;
            }
            set
            {
                if ((object.ReferenceEquals(KeyField, value) != true))
                {
                    KeyField = value;
                    RaisePropertyChanged("Key");
                }
            }
        }

        [DataMember]
        public RequisiteExam RequisiteExam
        {
            get
            {
                return RequisiteExamField;
            }
            set
            {
                if ((object.ReferenceEquals(RequisiteExamField, value) != true))
                {
                    RequisiteExamField = value;
                    RaisePropertyChanged("RequisiteExam");
                }
            }
        }

        [DataMember]
        public int ScoreEarned
        {
            get
            {
                return ScoreEarnedField;
            }
            set
            {
                if ((ScoreEarnedField.Equals(value) != true))
                {
                    ScoreEarnedField = value;
                    RaisePropertyChanged("ScoreEarned");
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
