// The data contracts that IAccountingService names.
namespace Pelvenor.CourseMaterialsPortal.Business.AccountingService {

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Account", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class Account : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Transaction", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class Transaction : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Entry", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class Entry : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Note", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class Note : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CardAccountTransaction", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class CardAccountTransaction : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="OffCampusCustomer", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class OffCampusCustomer : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="GLAccountSegment", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class GLAccountSegment : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="GLObjectSegment", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class GLObjectSegment : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CashierHold", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class CashierHold : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="DiningDollarsData", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class DiningDollarsData : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="BankHoliday", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class BankHoliday : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ArAccountBalances", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class ArAccountBalances : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="FinancialAid", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class FinancialAid : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PaymentPlanEnrollment", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class PaymentPlanEnrollment : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="TuitionAndFeesDetail", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class TuitionAndFeesDetail : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="TuitionAndFees", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class TuitionAndFees : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="TitleIVAuthorization", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class TitleIVAuthorization : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ApHistory", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class ApHistory : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ApHistoryFilter", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class ApHistoryFilter : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="TuitionRate", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class TuitionRate : object {
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string BillType { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<decimal> PerCreditAmount { get; set; }
    }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="GuiTransaction", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class GuiTransaction : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="GLFullAccountNumber", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class GLFullAccountNumber : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Disbursement", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class Disbursement : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="DisbursementFilter", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class DisbursementFilter : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="UnreconciledDisbursementsFilter", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class UnreconciledDisbursementsFilter : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ReconciledDisbursementsFilter", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class ReconciledDisbursementsFilter : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="TuitionWaiver", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class TuitionWaiver : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="TuitionWaiverFilter", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class TuitionWaiverFilter : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="TuitionWaiverRecipient", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class TuitionWaiverRecipient : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="TuitionWaiverRecipientFilter", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class TuitionWaiverRecipientFilter : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ScholarshipInformation", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Business.Entities")]
    public partial class ScholarshipInformation : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PaymentRequest", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities")]
    public partial class PaymentRequest : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PaymentRequestFilter", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities")]
    public partial class PaymentRequestFilter : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PaymentRequestType", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities")]
    public partial class PaymentRequestType : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="Ap1099Type", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities")]
    public partial class Ap1099Type : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="GeneralLedgerAccountAuthorization", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities")]
    public partial class GeneralLedgerAccountAuthorization : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="GeneralLedgerAccountAuthorizationFilter", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities")]
    public partial class GeneralLedgerAccountAuthorizationFilter : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="GlAccountValidationFilter", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities")]
    public partial class GlAccountValidationFilter : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CellPhoneDetails", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities")]
    public partial class CellPhoneDetails : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CellPhoneBillingHistory", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities")]
    public partial class CellPhoneBillingHistory : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CellPhoneBillingHistoryDetail", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities")]
    public partial class CellPhoneBillingHistoryDetail : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AccountCrossWalkLine", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities")]
    public partial class AccountCrossWalkLine : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ValidAccount", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities")]
    public partial class ValidAccount : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ValidDepartment", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities")]
    public partial class ValidDepartment : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ValidDepartmentAuthorization", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities")]
    public partial class ValidDepartmentAuthorization : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ValidObjectCode", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities")]
    public partial class ValidObjectCode : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ValidJournalSource", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities")]
    public partial class ValidJournalSource : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ValidAsset", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities")]
    public partial class ValidAsset : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ValidCustomer", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities")]
    public partial class ValidCustomer : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="TransactionQueueItem", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities")]
    public partial class TransactionQueueItem : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CourseFee", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities")]
    public partial class CourseFee : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CheckPrintingItem", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities")]
    public partial class CheckPrintingItem : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ArAccountSummary", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities.AccountsReceivable")]
    public partial class ArAccountSummary : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ArAccountSummaryFilter", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities.AccountsReceivable")]
    public partial class ArAccountSummaryFilter : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ArAccountDetail", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities.AccountsReceivable")]
    public partial class ArAccountDetail : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ArAccountDetailFilter", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities.AccountsReceivable")]
    public partial class ArAccountDetailFilter : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ArAccountWriteOff", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities.AccountsReceivable")]
    public partial class ArAccountWriteOff : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ArAccountWriteOffFilter", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities.AccountsReceivable")]
    public partial class ArAccountWriteOffFilter : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ArControlInfo", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities.AccountsReceivable")]
    public partial class ArControlInfo : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ARAccountsPayableItem", Namespace="http://schemas.datacontract.org/2004/07/Pelvenor.Accounting.Finance.Business.Entities.AccountsReceivable")]
    public partial class ARAccountsPayableItem : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="AccountingFault", Namespace="http://schemas.university.example/Accounting/v1")]
    public partial class AccountingFault : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="OffCampusCustomerNotFoundFault", Namespace="http://schemas.university.example/Accounting/v1")]
    public partial class OffCampusCustomerNotFoundFault : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="InvalidSemesterFault", Namespace="http://schemas.university.example/Accounting/v1")]
    public partial class InvalidSemesterFault : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="DiningDollarsGLFailFault", Namespace="http://schemas.university.example/Accounting/v1")]
    public partial class DiningDollarsGLFailFault : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="DiningDollarsBalanceUpdateFault", Namespace="http://schemas.university.example/Accounting/v1")]
    public partial class DiningDollarsBalanceUpdateFault : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="PrintCheckFault", Namespace="http://schemas.university.example/Accounting/v1")]
    public partial class PrintCheckFault : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="FailedReconciliationFault", Namespace="http://schemas.university.example/Accounting/v1")]
    public partial class FailedReconciliationFault : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="InvalidAccountFault", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Service")]
    public partial class InvalidAccountFault : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="InvalidSourceFault", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Service")]
    public partial class InvalidSourceFault : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="TransactionOutOfBalanceFault", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Service")]
    public partial class TransactionOutOfBalanceFault : object { }

    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="InvalidGuiTransactionOwnerFault", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Service")]
    public partial class InvalidGuiTransactionOwnerFault : object { }
}
