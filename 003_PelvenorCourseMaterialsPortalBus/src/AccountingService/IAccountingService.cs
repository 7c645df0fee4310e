namespace Pelvenor.CourseMaterialsPortal.Business.AccountingService {
    using System.ServiceModel;
    
    
    /// <summary>
    /// ConfigurationName: AccountingService.IAccountingService
    /// </summary>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(Namespace="http://www.university.example/Accounting/v1", ConfigurationName="AccountingService.IAccountingService")]
    public interface IAccountingService {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/Ping", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/PingResponse")]
        bool Ping();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/Ping", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/PingResponse")]
        System.Threading.Tasks.Task<bool> PingAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/IsAuthorizedToAccount", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/IsAuthorizedToAccountResponse")]
        bool IsAuthorizedToAccount(string accountNumber, string emailAddress);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/IsAuthorizedToAccount", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/IsAuthorizedToAccountResponse")]
        System.Threading.Tasks.Task<bool> IsAuthorizedToAccountAsync(string accountNumber, string emailAddress);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/IsAccountValid", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/IsAccountValidResponse")]
        bool IsAccountValid(string accountNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/IsAccountValid", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/IsAccountValidResponse")]
        System.Threading.Tasks.Task<bool> IsAccountValidAsync(string accountNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/ProcessTransaction", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/ProcessTransactionResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(AccountingFault), Action="http://www.university.example/Accounting/v1/IAccountingService/ProcessTransactionAccountingFaultFault", Name="AccountingFault", Namespace="http://schemas.university.example/Accounting/v1")]
        [System.ServiceModel.FaultContractAttribute(typeof(InvalidAccountFault), Action="http://www.university.example/Accounting/v1/IAccountingService/ProcessTransactionInvalidAccountFaultFault", Name="InvalidAccountFault", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Service")]
        [System.ServiceModel.FaultContractAttribute(typeof(InvalidSourceFault), Action="http://www.university.example/Accounting/v1/IAccountingService/ProcessTransactionInvalidSourceFaultFault", Name="InvalidSourceFault", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Service")]
        [System.ServiceModel.FaultContractAttribute(typeof(TransactionOutOfBalanceFault), Action="http://www.university.example/Accounting/v1/IAccountingService/ProcessTransactionTransactionOutOfBalanceFaultFault", Name="TransactionOutOfBalanceFault", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Service")]
        string ProcessTransaction(Transaction transaction);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/ProcessTransaction", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/ProcessTransactionResponse")]
        System.Threading.Tasks.Task<string> ProcessTransactionAsync(Transaction transaction);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetPersonalAccountBalances", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetPersonalAccountBalancesResponse")]
        System.Collections.Generic.List<Account> GetPersonalAccountBalances(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetPersonalAccountBalances", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetPersonalAccountBalancesResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Account>> GetPersonalAccountBalancesAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAccountHistoryByDateRange", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAccountHistoryByDateRangeResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(InvalidAccountFault), Action="http://www.university.example/Accounting/v1/IAccountingService/GetAccountHistoryByDateRangeInvalidAccountFaultFault", Name="InvalidAccountFault", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Service")]
        System.Collections.Generic.List<Entry> GetAccountHistoryByDateRange(string accountNumber, System.DateTime startDate, System.DateTime endDate);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAccountHistoryByDateRange", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAccountHistoryByDateRangeResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Entry>> GetAccountHistoryByDateRangeAsync(string accountNumber, System.DateTime startDate, System.DateTime endDate);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAccountHistory", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAccountHistoryResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(InvalidAccountFault), Action="http://www.university.example/Accounting/v1/IAccountingService/GetAccountHistoryInvalidAccountFaultFault", Name="InvalidAccountFault", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Service")]
        System.Collections.Generic.List<Entry> GetAccountHistory(string accountNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAccountHistory", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAccountHistoryResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Entry>> GetAccountHistoryAsync(string accountNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAccountHistoryByTransactionDate", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAccountHistoryByTransactionDateResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(InvalidAccountFault), Action="http://www.university.example/Accounting/v1/IAccountingService/GetAccountHistoryByTransactionDateInvalidAccountFaultFault", Name="InvalidAccountFault", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Service")]
        System.Collections.Generic.List<Entry> GetAccountHistoryByTransactionDate(string accountNumber, System.DateTime startDate, System.DateTime endDate);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAccountHistoryByTransactionDate", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAccountHistoryByTransactionDateResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Entry>> GetAccountHistoryByTransactionDateAsync(string accountNumber, System.DateTime startDate, System.DateTime endDate);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetBalanceSummary", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetBalanceSummaryResponse")]
        decimal GetBalanceSummary(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetBalanceSummary", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetBalanceSummaryResponse")]
        System.Threading.Tasks.Task<decimal> GetBalanceSummaryAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetCurrentGLAccountBalance", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetCurrentGLAccountBalanceResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(AccountingFault), Action="http://www.university.example/Accounting/v1/IAccountingService/GetCurrentGLAccountBalanceAccountingFaultFault", Name="AccountingFault", Namespace="http://schemas.university.example/Accounting/v1")]
        decimal GetCurrentGLAccountBalance(string accountNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetCurrentGLAccountBalance", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetCurrentGLAccountBalanceResponse")]
        System.Threading.Tasks.Task<decimal> GetCurrentGLAccountBalanceAsync(string accountNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetNotes", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetNotesResponse")]
        System.Collections.Generic.List<Note> GetNotes(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetNotes", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetNotesResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Note>> GetNotesAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/InsertNote", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/InsertNoteResponse")]
        void InsertNote(string iNumber, string noteText);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/InsertNote", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/InsertNoteResponse")]
        System.Threading.Tasks.Task InsertNoteAsync(string iNumber, string noteText);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetCardAccountCurrentBalance", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetCardAccountCurrentBalanceResponse")]
        decimal GetCardAccountCurrentBalance(CardAccountType cardAccountType, string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetCardAccountCurrentBalance", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetCardAccountCurrentBalanceResponse")]
        System.Threading.Tasks.Task<decimal> GetCardAccountCurrentBalanceAsync(CardAccountType cardAccountType, string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetCardAccountHistory", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetCardAccountHistoryResponse")]
        System.Collections.Generic.List<CardAccountTransaction> GetCardAccountHistory(string iNumber, CardAccountType cardAccountType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetCardAccountHistory", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetCardAccountHistoryResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<CardAccountTransaction>> GetCardAccountHistoryAsync(string iNumber, CardAccountType cardAccountType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/UpdateCardAccountBalance", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/UpdateCardAccountBalanceResponse")]
        void UpdateCardAccountBalance(CardAccountType cardAccountType, string iNumber, decimal amount);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/UpdateCardAccountBalance", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/UpdateCardAccountBalanceResponse")]
        System.Threading.Tasks.Task UpdateCardAccountBalanceAsync(CardAccountType cardAccountType, string iNumber, decimal amount);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetPeopleINumbersWithAccountBalances", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetPeopleINumbersWithAccountBalancesResponse")]
        System.Collections.Generic.List<string> GetPeopleINumbersWithAccountBalances();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetPeopleINumbersWithAccountBalances", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetPeopleINumbersWithAccountBalancesResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<string>> GetPeopleINumbersWithAccountBalancesAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetOffCampusCustomers", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetOffCampusCustomersResponse")]
        System.Collections.Generic.List<OffCampusCustomer> GetOffCampusCustomers();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetOffCampusCustomers", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetOffCampusCustomersResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<OffCampusCustomer>> GetOffCampusCustomersAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetOffCampusCustomer", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetOffCampusCustomerResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(OffCampusCustomerNotFoundFault), Action="http://www.university.example/Accounting/v1/IAccountingService/GetOffCampusCustomerOffCampusCustomerNotFoundFaultFault", Name="OffCampusCustomerNotFoundFault", Namespace="http://schemas.university.example/Accounting/v1")]
        OffCampusCustomer GetOffCampusCustomer(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetOffCampusCustomer", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetOffCampusCustomerResponse")]
        System.Threading.Tasks.Task<OffCampusCustomer> GetOffCampusCustomerAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetGLAccountSegments", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetGLAccountSegmentsResponse")]
        System.Collections.Generic.List<GLAccountSegment> GetGLAccountSegments();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetGLAccountSegments", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetGLAccountSegmentsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<GLAccountSegment>> GetGLAccountSegmentsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetGLObjectSegments", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetGLObjectSegmentsResponse")]
        System.Collections.Generic.List<GLObjectSegment> GetGLObjectSegments();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetGLObjectSegments", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetGLObjectSegmentsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<GLObjectSegment>> GetGLObjectSegmentsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetCashierHolds", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetCashierHoldsResponse")]
        System.Collections.Generic.List<CashierHold> GetCashierHolds(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetCashierHolds", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetCashierHoldsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<CashierHold>> GetCashierHoldsAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedHealthInsuranceCharge", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedHealthInsuranceChargeResponse")]
        decimal GetAnticipatedHealthInsuranceCharge(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedHealthInsuranceCharge", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedHealthInsuranceChargeResponse")]
        System.Threading.Tasks.Task<decimal> GetAnticipatedHealthInsuranceChargeAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedHealthInsuranceChargeForTerm", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedHealthInsuranceChargeForTermResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(InvalidSemesterFault), Action="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedHealthInsuranceChargeForTermInvalidSemesterFaultFault", Name="InvalidSemesterFault", Namespace="http://schemas.university.example/Accounting/v1")]
        decimal GetAnticipatedHealthInsuranceChargeForTerm(string iNumber, string semesterCode, int schoolYear);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedHealthInsuranceChargeForTerm", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedHealthInsuranceChargeForTermResponse")]
        System.Threading.Tasks.Task<decimal> GetAnticipatedHealthInsuranceChargeForTermAsync(string iNumber, string semesterCode, int schoolYear);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedHousingCharge", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedHousingChargeResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(InvalidSemesterFault), Action="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedHousingChargeInvalidSemesterFaultFault", Name="InvalidSemesterFault", Namespace="http://schemas.university.example/Accounting/v1")]
        decimal GetAnticipatedHousingCharge(string iNumber, string semesterCode, int schoolYear);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedHousingCharge", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedHousingChargeResponse")]
        System.Threading.Tasks.Task<decimal> GetAnticipatedHousingChargeAsync(string iNumber, string semesterCode, int schoolYear);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetUnpostedHousingCharge", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetUnpostedHousingChargeResponse")]
        decimal GetUnpostedHousingCharge(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetUnpostedHousingCharge", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetUnpostedHousingChargeResponse")]
        System.Threading.Tasks.Task<decimal> GetUnpostedHousingChargeAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedTuitionCharge", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedTuitionChargeResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(InvalidSemesterFault), Action="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedTuitionChargeInvalidSemesterFaultFault", Name="InvalidSemesterFault", Namespace="http://schemas.university.example/Accounting/v1")]
        decimal GetAnticipatedTuitionCharge(string iNumber, string semesterCode, int schoolYear);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedTuitionCharge", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedTuitionChargeResponse")]
        System.Threading.Tasks.Task<decimal> GetAnticipatedTuitionChargeAsync(string iNumber, string semesterCode, int schoolYear);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedTuitionWaiver", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedTuitionWaiverResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(InvalidSemesterFault), Action="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedTuitionWaiverInvalidSemesterFaultFault", Name="InvalidSemesterFault", Namespace="http://schemas.university.example/Accounting/v1")]
        decimal GetAnticipatedTuitionWaiver(string iNumber, string semesterCode, int schoolYear);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedTuitionWaiver", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAnticipatedTuitionWaiverResponse")]
        System.Threading.Tasks.Task<decimal> GetAnticipatedTuitionWaiverAsync(string iNumber, string semesterCode, int schoolYear);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/ProcessDiningDollars", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/ProcessDiningDollarsResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(TransactionOutOfBalanceFault), Action="http://www.university.example/Accounting/v1/IAccountingService/ProcessDiningDollarsTransactionOutOfBalanceFaultFault", Name="TransactionOutOfBalanceFault", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Service")]
        [System.ServiceModel.FaultContractAttribute(typeof(DiningDollarsGLFailFault), Action="http://www.university.example/Accounting/v1/IAccountingService/ProcessDiningDollarsDiningDollarsGLFailFaultFault", Name="DiningDollarsGLFailFault", Namespace="http://schemas.university.example/Accounting/v1")]
        [System.ServiceModel.FaultContractAttribute(typeof(DiningDollarsBalanceUpdateFault), Action="http://www.university.example/Accounting/v1/IAccountingService/ProcessDiningDollarsDiningDollarsBalanceUpdateFaultFault", Name="DiningDollarsBalanceUpdateFault", Namespace="http://schemas.university.example/Accounting/v1")]
        string ProcessDiningDollars(DiningDollarsData diningDollarsData);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/ProcessDiningDollars", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/ProcessDiningDollarsResponse")]
        System.Threading.Tasks.Task<string> ProcessDiningDollarsAsync(DiningDollarsData diningDollarsData);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetBankHolidaysForYear", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetBankHolidaysForYearResponse")]
        System.Collections.Generic.List<BankHoliday> GetBankHolidaysForYear(int year);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetBankHolidaysForYear", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetBankHolidaysForYearResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<BankHoliday>> GetBankHolidaysForYearAsync(int year);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetArAccountBalances", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetArAccountBalancesResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(InvalidAccountFault), Action="http://www.university.example/Accounting/v1/IAccountingService/GetArAccountBalancesInvalidAccountFaultFault", Name="InvalidAccountFault", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Service")]
        ArAccountBalances GetArAccountBalances(string accountNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetArAccountBalances", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetArAccountBalancesResponse")]
        System.Threading.Tasks.Task<ArAccountBalances> GetArAccountBalancesAsync(string accountNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/LogAdmissionsApplicationFeePaid", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/LogAdmissionsApplicationFeePaidResponse")]
        void LogAdmissionsApplicationFeePaid(string iNumber, System.DateTime datePaid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/LogAdmissionsApplicationFeePaid", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/LogAdmissionsApplicationFeePaidResponse")]
        System.Threading.Tasks.Task LogAdmissionsApplicationFeePaidAsync(string iNumber, System.DateTime datePaid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAcceptedFinancialAid", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAcceptedFinancialAidResponse")]
        System.Collections.Generic.List<FinancialAid> GetAcceptedFinancialAid(string iNumber, string semesterCode, int schoolYear);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAcceptedFinancialAid", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAcceptedFinancialAidResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<FinancialAid>> GetAcceptedFinancialAidAsync(string iNumber, string semesterCode, int schoolYear);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/PrintCashierCheck", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/PrintCashierCheckResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(PrintCheckFault), Action="http://www.university.example/Accounting/v1/IAccountingService/PrintCashierCheckPrintCheckFaultFault", Name="PrintCheckFault", Namespace="http://schemas.university.example/Accounting/v1")]
        void PrintCashierCheck(string iNumber, string submittedBy, string source, decimal amount, string account, string message);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/PrintCashierCheck", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/PrintCashierCheckResponse")]
        System.Threading.Tasks.Task PrintCashierCheckAsync(string iNumber, string submittedBy, string source, decimal amount, string account, string message);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/IsValidEPaymentTransaction", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/IsValidEPaymentTransactionResponse")]
        bool IsValidEPaymentTransaction(string ePaymentTransactionNumber, string ePaymentCustomerCode, decimal expectedTotalPaid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/IsValidEPaymentTransaction", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/IsValidEPaymentTransactionResponse")]
        System.Threading.Tasks.Task<bool> IsValidEPaymentTransactionAsync(string ePaymentTransactionNumber, string ePaymentCustomerCode, decimal expectedTotalPaid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetTransactionsWhereReferenceAndSourceStartWith", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetTransactionsWhereReferenceAndSourceStartWithResponse")]
        System.Collections.Generic.List<Transaction> GetTransactionsWhereReferenceAndSourceStartWith(string reference, string source);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetTransactionsWhereReferenceAndSourceStartWith", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetTransactionsWhereReferenceAndSourceStartWithResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Transaction>> GetTransactionsWhereReferenceAndSourceStartWithAsync(string reference, string source);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetActivePaymentPlanEnrollments", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetActivePaymentPlanEnrollmentsResponse")]
        System.Collections.Generic.List<PaymentPlanEnrollment> GetActivePaymentPlanEnrollments(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetActivePaymentPlanEnrollments", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetActivePaymentPlanEnrollmentsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PaymentPlanEnrollment>> GetActivePaymentPlanEnrollmentsAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetHealthInsuranceChargeForTerm", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetHealthInsuranceChargeForTermResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(InvalidSemesterFault), Action="http://www.university.example/Accounting/v1/IAccountingService/GetHealthInsuranceChargeForTermInvalidSemesterFaultFault", Name="InvalidSemesterFault", Namespace="http://schemas.university.example/Accounting/v1")]
        decimal GetHealthInsuranceChargeForTerm(string iNumber, string semesterCode, string subsessionCode, int schoolYear);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetHealthInsuranceChargeForTerm", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetHealthInsuranceChargeForTermResponse")]
        System.Threading.Tasks.Task<decimal> GetHealthInsuranceChargeForTermAsync(string iNumber, string semesterCode, string subsessionCode, int schoolYear);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetPostedTuitionAndFeesByDateRange", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetPostedTuitionAndFeesByDateRangeResponse")]
        System.Collections.Generic.List<TuitionAndFeesDetail> GetPostedTuitionAndFeesByDateRange(System.DateTime fromDate, System.DateTime toDate);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetPostedTuitionAndFeesByDateRange", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetPostedTuitionAndFeesByDateRangeResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<TuitionAndFeesDetail>> GetPostedTuitionAndFeesByDateRangeAsync(System.DateTime fromDate, System.DateTime toDate);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetTuitionAndFeesForTerm", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetTuitionAndFeesForTermResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(InvalidSemesterFault), Action="http://www.university.example/Accounting/v1/IAccountingService/GetTuitionAndFeesForTermInvalidSemesterFaultFault", Name="InvalidSemesterFault", Namespace="http://schemas.university.example/Accounting/v1")]
        TuitionAndFees GetTuitionAndFeesForTerm(string iNumber, string semesterCode, int schoolYear);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetTuitionAndFeesForTerm", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetTuitionAndFeesForTermResponse")]
        System.Threading.Tasks.Task<TuitionAndFees> GetTuitionAndFeesForTermAsync(string iNumber, string semesterCode, int schoolYear);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetPersonTitleIVAuthorization", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetPersonTitleIVAuthorizationResponse")]
        TitleIVAuthorization GetPersonTitleIVAuthorization(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetPersonTitleIVAuthorization", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetPersonTitleIVAuthorizationResponse")]
        System.Threading.Tasks.Task<TitleIVAuthorization> GetPersonTitleIVAuthorizationAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/UpdatePersonTitleIVAuthorization", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/UpdatePersonTitleIVAuthorizationResponse")]
        void UpdatePersonTitleIVAuthorization(TitleIVAuthorization authorization);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/UpdatePersonTitleIVAuthorization", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/UpdatePersonTitleIVAuthorizationResponse")]
        System.Threading.Tasks.Task UpdatePersonTitleIVAuthorizationAsync(TitleIVAuthorization authorization);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetFilteredApHistories", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetFilteredApHistoriesResponse")]
        System.Collections.Generic.List<ApHistory> GetFilteredApHistories(ApHistoryFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetFilteredApHistories", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetFilteredApHistoriesResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<ApHistory>> GetFilteredApHistoriesAsync(ApHistoryFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetGLAccountSegment", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetGLAccountSegmentResponse")]
        GLAccountSegment GetGLAccountSegment(string accountCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetGLAccountSegment", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetGLAccountSegmentResponse")]
        System.Threading.Tasks.Task<GLAccountSegment> GetGLAccountSegmentAsync(string accountCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetChargedOrCurrentTuitionRateForTerm", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetChargedOrCurrentTuitionRateForTermResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(InvalidSemesterFault), Action="http://www.university.example/Accounting/v1/IAccountingService/GetChargedOrCurrentTuitionRateForTermInvalidSemesterFaultFault", Name="InvalidSemesterFault", Namespace="http://schemas.university.example/Accounting/v1")]
        TuitionRate GetChargedOrCurrentTuitionRateForTerm(string iNumber, string semesterCode, int schoolYear);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetChargedOrCurrentTuitionRateForTerm", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetChargedOrCurrentTuitionRateForTermResponse")]
        System.Threading.Tasks.Task<TuitionRate> GetChargedOrCurrentTuitionRateForTermAsync(string iNumber, string semesterCode, int schoolYear);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/ProcessGuiTransaction", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/ProcessGuiTransactionResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(AccountingFault), Action="http://www.university.example/Accounting/v1/IAccountingService/ProcessGuiTransactionAccountingFaultFault", Name="AccountingFault", Namespace="http://schemas.university.example/Accounting/v1")]
        [System.ServiceModel.FaultContractAttribute(typeof(InvalidAccountFault), Action="http://www.university.example/Accounting/v1/IAccountingService/ProcessGuiTransactionInvalidAccountFaultFault", Name="InvalidAccountFault", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Service")]
        [System.ServiceModel.FaultContractAttribute(typeof(InvalidSourceFault), Action="http://www.university.example/Accounting/v1/IAccountingService/ProcessGuiTransactionInvalidSourceFaultFault", Name="InvalidSourceFault", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Service")]
        [System.ServiceModel.FaultContractAttribute(typeof(TransactionOutOfBalanceFault), Action="http://www.university.example/Accounting/v1/IAccountingService/ProcessGuiTransactionTransactionOutOfBalanceFaultFault", Name="TransactionOutOfBalanceFault", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Service")]
        [System.ServiceModel.FaultContractAttribute(typeof(InvalidGuiTransactionOwnerFault), Action="http://www.university.example/Accounting/v1/IAccountingService/ProcessGuiTransactionInvalidGuiTransactionOwnerFaultFault", Name="InvalidGuiTransactionOwnerFault", Namespace="http://schemas.datacontract.org/2004/07/PELVENOR.Accounting.Service")]
        void ProcessGuiTransaction(GuiTransaction guiTransaction);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/ProcessGuiTransaction", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/ProcessGuiTransactionResponse")]
        System.Threading.Tasks.Task ProcessGuiTransactionAsync(GuiTransaction guiTransaction);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetGLFullAccountNumber", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetGLFullAccountNumberResponse")]
        GLFullAccountNumber GetGLFullAccountNumber(string fullAccountCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetGLFullAccountNumber", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetGLFullAccountNumberResponse")]
        System.Threading.Tasks.Task<GLFullAccountNumber> GetGLFullAccountNumberAsync(string fullAccountCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetGLFullAccountNumbers", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetGLFullAccountNumbersResponse")]
        System.Collections.Generic.List<GLFullAccountNumber> GetGLFullAccountNumbers();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetGLFullAccountNumbers", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetGLFullAccountNumbersResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<GLFullAccountNumber>> GetGLFullAccountNumbersAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetStudentDisbursements", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetStudentDisbursementsResponse")]
        System.Collections.Generic.List<Disbursement> GetStudentDisbursements(string iNumber, string sessionCode, int sessionYear, int federalAwardYear, string awardType, string awardSubtype);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetStudentDisbursements", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetStudentDisbursementsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Disbursement>> GetStudentDisbursementsAsync(string iNumber, string sessionCode, int sessionYear, int federalAwardYear, string awardType, string awardSubtype);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetFilteredStudentDisbursements", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetFilteredStudentDisbursementsResponse")]
        System.Collections.Generic.List<Disbursement> GetFilteredStudentDisbursements(DisbursementFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetFilteredStudentDisbursements", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetFilteredStudentDisbursementsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Disbursement>> GetFilteredStudentDisbursementsAsync(DisbursementFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetUnreconciledDisbursements", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetUnreconciledDisbursementsResponse")]
        System.Collections.Generic.List<Disbursement> GetUnreconciledDisbursements(UnreconciledDisbursementsFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetUnreconciledDisbursements", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetUnreconciledDisbursementsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Disbursement>> GetUnreconciledDisbursementsAsync(UnreconciledDisbursementsFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetReconciledDisbursements", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetReconciledDisbursementsResponse")]
        System.Collections.Generic.List<Disbursement> GetReconciledDisbursements(ReconciledDisbursementsFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetReconciledDisbursements", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetReconciledDisbursementsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Disbursement>> GetReconciledDisbursementsAsync(ReconciledDisbursementsFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/ReconcileDisbursements", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/ReconcileDisbursementsResponse")]
        [System.ServiceModel.FaultContractAttribute(typeof(FailedReconciliationFault), Action="http://www.university.example/Accounting/v1/IAccountingService/ReconcileDisbursementsFailedReconciliationFaultFault", Name="FailedReconciliationFault", Namespace="http://schemas.university.example/Accounting/v1")]
        void ReconcileDisbursements(System.Collections.Generic.List<Disbursement> disbursements);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/ReconcileDisbursements", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/ReconcileDisbursementsResponse")]
        System.Threading.Tasks.Task ReconcileDisbursementsAsync(System.Collections.Generic.List<Disbursement> disbursements);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/AddDisbursement", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/AddDisbursementResponse")]
        void AddDisbursement(Disbursement disbursement);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/AddDisbursement", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/AddDisbursementResponse")]
        System.Threading.Tasks.Task AddDisbursementAsync(Disbursement disbursement);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetTuitionWaivers", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetTuitionWaiversResponse")]
        System.Collections.Generic.List<TuitionWaiver> GetTuitionWaivers(TuitionWaiverFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetTuitionWaivers", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetTuitionWaiversResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<TuitionWaiver>> GetTuitionWaiversAsync(TuitionWaiverFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetFilteredTuitionWaiverRecipients", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetFilteredTuitionWaiverRecipientsResponse")]
        System.Collections.Generic.List<TuitionWaiverRecipient> GetFilteredTuitionWaiverRecipients(TuitionWaiverRecipientFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetFilteredTuitionWaiverRecipients", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetFilteredTuitionWaiverRecipientsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<TuitionWaiverRecipient>> GetFilteredTuitionWaiverRecipientsAsync(TuitionWaiverRecipientFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetTuitionRate", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetTuitionRateResponse")]
        TuitionRate GetTuitionRate(string billType, bool ldsRate, string sessionCode, int year);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetTuitionRate", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetTuitionRateResponse")]
        System.Threading.Tasks.Task<TuitionRate> GetTuitionRateAsync(string billType, bool ldsRate, string sessionCode, int year);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetScholarshipAccountInformation", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetScholarshipAccountInformationResponse")]
        ScholarshipInformation GetScholarshipAccountInformation(string scholarshipType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetScholarshipAccountInformation", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetScholarshipAccountInformationResponse")]
        System.Threading.Tasks.Task<ScholarshipInformation> GetScholarshipAccountInformationAsync(string scholarshipType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/ProcessPaymentRequest", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/ProcessPaymentRequestResponse")]
        void ProcessPaymentRequest(PaymentRequest paymentRequest, bool isTravelRequest);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/ProcessPaymentRequest", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/ProcessPaymentRequestResponse")]
        System.Threading.Tasks.Task ProcessPaymentRequestAsync(PaymentRequest paymentRequest, bool isTravelRequest);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAp1099Types", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAp1099TypesResponse")]
        System.Collections.Generic.List<Ap1099Type> GetAp1099Types();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAp1099Types", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAp1099TypesResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<Ap1099Type>> GetAp1099TypesAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetGeneralLedgerAccountAuthorizations", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetGeneralLedgerAccountAuthorizationsResponse")]
        System.Collections.Generic.List<GeneralLedgerAccountAuthorization> GetGeneralLedgerAccountAuthorizations(GeneralLedgerAccountAuthorizationFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetGeneralLedgerAccountAuthorizations", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetGeneralLedgerAccountAuthorizationsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<GeneralLedgerAccountAuthorization>> GetGeneralLedgerAccountAuthorizationsAsync(GeneralLedgerAccountAuthorizationFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAccountSummaries", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAccountSummariesResponse")]
        System.Collections.Generic.List<ArAccountSummary> GetAccountSummaries(ArAccountSummaryFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAccountSummaries", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAccountSummariesResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<ArAccountSummary>> GetAccountSummariesAsync(ArAccountSummaryFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAccountDetails", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAccountDetailsResponse")]
        System.Collections.Generic.List<ArAccountDetail> GetAccountDetails(ArAccountDetailFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAccountDetails", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAccountDetailsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<ArAccountDetail>> GetAccountDetailsAsync(ArAccountDetailFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetPaymentRequests", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetPaymentRequestsResponse")]
        System.Collections.Generic.List<PaymentRequest> GetPaymentRequests(PaymentRequestFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetPaymentRequests", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetPaymentRequestsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<PaymentRequest>> GetPaymentRequestsAsync(PaymentRequestFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/HasDirectDepositInfo", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/HasDirectDepositInfoResponse")]
        bool HasDirectDepositInfo(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/HasDirectDepositInfo", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/HasDirectDepositInfoResponse")]
        System.Threading.Tasks.Task<bool> HasDirectDepositInfoAsync(string iNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetDefaultTermCode", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetDefaultTermCodeResponse")]
        string GetDefaultTermCode(PaymentRequestType paymentRequestType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetDefaultTermCode", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetDefaultTermCodeResponse")]
        System.Threading.Tasks.Task<string> GetDefaultTermCodeAsync(PaymentRequestType paymentRequestType);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetArAccountWriteOffs", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetArAccountWriteOffsResponse")]
        System.Collections.Generic.List<ArAccountWriteOff> GetArAccountWriteOffs(ArAccountWriteOffFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetArAccountWriteOffs", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetArAccountWriteOffsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<ArAccountWriteOff>> GetArAccountWriteOffsAsync(ArAccountWriteOffFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/IsGlAccountValid", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/IsGlAccountValidResponse")]
        bool IsGlAccountValid(GlAccountValidationFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/IsGlAccountValid", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/IsGlAccountValidResponse")]
        System.Threading.Tasks.Task<bool> IsGlAccountValidAsync(GlAccountValidationFilter filter);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetUserCellPhoneDetails", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetUserCellPhoneDetailsResponse")]
        System.Collections.Generic.List<CellPhoneDetails> GetUserCellPhoneDetails(string inumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetUserCellPhoneDetails", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetUserCellPhoneDetailsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<CellPhoneDetails>> GetUserCellPhoneDetailsAsync(string inumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/CheckCellPhoneAuthorization", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/CheckCellPhoneAuthorizationResponse")]
        bool CheckCellPhoneAuthorization(string inumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/CheckCellPhoneAuthorization", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/CheckCellPhoneAuthorizationResponse")]
        System.Threading.Tasks.Task<bool> CheckCellPhoneAuthorizationAsync(string inumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetUserCellPhoneBillingHistory", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetUserCellPhoneBillingHistoryResponse")]
        System.Collections.Generic.List<CellPhoneBillingHistory> GetUserCellPhoneBillingHistory(string inumber, string cellPhoneNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetUserCellPhoneBillingHistory", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetUserCellPhoneBillingHistoryResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<CellPhoneBillingHistory>> GetUserCellPhoneBillingHistoryAsync(string inumber, string cellPhoneNumber);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetUserCellPhoneBillingHistoryDetail", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetUserCellPhoneBillingHistoryDetailResponse")]
        System.Collections.Generic.List<CellPhoneBillingHistoryDetail> GetUserCellPhoneBillingHistoryDetail(string inumber, string cellPhoneNumber, string billData);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetUserCellPhoneBillingHistoryDetail", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetUserCellPhoneBillingHistoryDetailResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<CellPhoneBillingHistoryDetail>> GetUserCellPhoneBillingHistoryDetailAsync(string inumber, string cellPhoneNumber, string billData);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetArControlInfo", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetArControlInfoResponse")]
        ArControlInfo GetArControlInfo();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetArControlInfo", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetArControlInfoResponse")]
        System.Threading.Tasks.Task<ArControlInfo> GetArControlInfoAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAllPersonsLibraryFinesPaidSince", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAllPersonsLibraryFinesPaidSinceResponse")]
        System.Collections.Generic.List<ArAccountDetail> GetAllPersonsLibraryFinesPaidSince(System.DateTime date);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAllPersonsLibraryFinesPaidSince", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAllPersonsLibraryFinesPaidSinceResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<ArAccountDetail>> GetAllPersonsLibraryFinesPaidSinceAsync(System.DateTime date);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAccountCrossWalk", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAccountCrossWalkResponse")]
        System.Collections.Generic.List<AccountCrossWalkLine> GetAccountCrossWalk();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetAccountCrossWalk", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetAccountCrossWalkResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<AccountCrossWalkLine>> GetAccountCrossWalkAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/SyncValidAccounts", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/SyncValidAccountsResponse")]
        void SyncValidAccounts(System.Collections.Generic.List<ValidAccount> validAccounts);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/SyncValidAccounts", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/SyncValidAccountsResponse")]
        System.Threading.Tasks.Task SyncValidAccountsAsync(System.Collections.Generic.List<ValidAccount> validAccounts);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/SyncValidDepartments", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/SyncValidDepartmentsResponse")]
        void SyncValidDepartments(System.Collections.Generic.List<ValidDepartment> validDepartments);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/SyncValidDepartments", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/SyncValidDepartmentsResponse")]
        System.Threading.Tasks.Task SyncValidDepartmentsAsync(System.Collections.Generic.List<ValidDepartment> validDepartments);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/SyncValidDepartmentAuthorizations", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/SyncValidDepartmentAuthorizationsResponse")]
        void SyncValidDepartmentAuthorizations(System.Collections.Generic.List<ValidDepartmentAuthorization> validDepartmentAuthorizations);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/SyncValidDepartmentAuthorizations", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/SyncValidDepartmentAuthorizationsResponse")]
        System.Threading.Tasks.Task SyncValidDepartmentAuthorizationsAsync(System.Collections.Generic.List<ValidDepartmentAuthorization> validDepartmentAuthorizations);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/SyncValidObjectCodes", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/SyncValidObjectCodesResponse")]
        void SyncValidObjectCodes(System.Collections.Generic.List<ValidObjectCode> validObjectCodes);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/SyncValidObjectCodes", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/SyncValidObjectCodesResponse")]
        System.Threading.Tasks.Task SyncValidObjectCodesAsync(System.Collections.Generic.List<ValidObjectCode> validObjectCodes);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/SyncValidJournalSources", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/SyncValidJournalSourcesResponse")]
        void SyncValidJournalSources(System.Collections.Generic.List<ValidJournalSource> validJournalSources);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/SyncValidJournalSources", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/SyncValidJournalSourcesResponse")]
        System.Threading.Tasks.Task SyncValidJournalSourcesAsync(System.Collections.Generic.List<ValidJournalSource> validJournalSources);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/SyncValidAssets", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/SyncValidAssetsResponse")]
        void SyncValidAssets(System.Collections.Generic.List<ValidAsset> validAssets);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/SyncValidAssets", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/SyncValidAssetsResponse")]
        System.Threading.Tasks.Task SyncValidAssetsAsync(System.Collections.Generic.List<ValidAsset> validAssets);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetValidCustomers", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetValidCustomersResponse")]
        System.Collections.Generic.List<ValidCustomer> GetValidCustomers();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetValidCustomers", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetValidCustomersResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<ValidCustomer>> GetValidCustomersAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/UpsertValidCustomer", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/UpsertValidCustomerResponse")]
        string UpsertValidCustomer(ValidCustomer validCustomer);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/UpsertValidCustomer", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/UpsertValidCustomerResponse")]
        System.Threading.Tasks.Task<string> UpsertValidCustomerAsync(ValidCustomer validCustomer);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetUnpostedTransactionQueueItems", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetUnpostedTransactionQueueItemsResponse")]
        System.Collections.Generic.List<TransactionQueueItem> GetUnpostedTransactionQueueItems();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetUnpostedTransactionQueueItems", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetUnpostedTransactionQueueItemsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<TransactionQueueItem>> GetUnpostedTransactionQueueItemsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/SetTransactionQueueItemAsPosted", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/SetTransactionQueueItemAsPostedResponse")]
        void SetTransactionQueueItemAsPosted(int id);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/SetTransactionQueueItemAsPosted", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/SetTransactionQueueItemAsPostedResponse")]
        System.Threading.Tasks.Task SetTransactionQueueItemAsPostedAsync(int id);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/SetTransactionQueueItemAsInProcess", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/SetTransactionQueueItemAsInProcessResponse")]
        void SetTransactionQueueItemAsInProcess(int id);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/SetTransactionQueueItemAsInProcess", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/SetTransactionQueueItemAsInProcessResponse")]
        System.Threading.Tasks.Task SetTransactionQueueItemAsInProcessAsync(int id);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetActiveCourseFees", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetActiveCourseFeesResponse")]
        System.Collections.Generic.List<CourseFee> GetActiveCourseFees();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetActiveCourseFees", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetActiveCourseFeesResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<CourseFee>> GetActiveCourseFeesAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetFederalCheckPrintingItems", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetFederalCheckPrintingItemsResponse")]
        System.Collections.Generic.List<CheckPrintingItem> GetFederalCheckPrintingItems();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetFederalCheckPrintingItems", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetFederalCheckPrintingItemsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<CheckPrintingItem>> GetFederalCheckPrintingItemsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetNonFederalCheckPrintingItems", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetNonFederalCheckPrintingItemsResponse")]
        System.Collections.Generic.List<CheckPrintingItem> GetNonFederalCheckPrintingItems();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetNonFederalCheckPrintingItems", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetNonFederalCheckPrintingItemsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<CheckPrintingItem>> GetNonFederalCheckPrintingItemsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetARAccountsPayableItems", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetARAccountsPayableItemsResponse")]
        System.Collections.Generic.List<ARAccountsPayableItem> GetARAccountsPayableItems();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetARAccountsPayableItems", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetARAccountsPayableItemsResponse")]
        System.Threading.Tasks.Task<System.Collections.Generic.List<ARAccountsPayableItem>> GetARAccountsPayableItemsAsync();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetSummaryAccountForARType", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetSummaryAccountForARTypeResponse")]
        ValidAccount GetSummaryAccountForARType(int arTypeCode);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://www.university.example/Accounting/v1/IAccountingService/GetSummaryAccountForARType", ReplyAction="http://www.university.example/Accounting/v1/IAccountingService/GetSummaryAccountForARTypeResponse")]
        System.Threading.Tasks.Task<ValidAccount> GetSummaryAccountForARTypeAsync(int arTypeCode);
    }
}
