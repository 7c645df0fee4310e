namespace Pelvenor.CourseMaterialsPortal.Business.AccountingService {
    using System.Runtime.Serialization;
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CardAccountType", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public enum CardAccountType : int {
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ICard = 0,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        DiningDollars = 1,
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AnticipatedActivityCategory", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entiti" +
        "es.AccountsReceivable")]
    public enum AnticipatedActivityCategory : int {

        [System.Runtime.Serialization.EnumMemberAttribute()]
        TuitionAndFees = 0,

        [System.Runtime.Serialization.EnumMemberAttribute()]
        TuitionWaiver = 1,

        [System.Runtime.Serialization.EnumMemberAttribute()]
        TuitionDiscount = 2,

        [System.Runtime.Serialization.EnumMemberAttribute()]
        HealthPlan = 3,
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AuthorizedUserType", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entiti" +
        "es")]
    public enum AuthorizedUserType : int {
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        General = 0,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Supervisor = 1,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Custodian = 2,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Manager = 3,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Student = 4,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        OfficeAssistant = 5,
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AccountStatus", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entiti" +
        "es")]
    public enum AccountStatus : int {
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Active = 0,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Inactive = 1,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Deleted = 2,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        OnHold = 3,
    }
}
