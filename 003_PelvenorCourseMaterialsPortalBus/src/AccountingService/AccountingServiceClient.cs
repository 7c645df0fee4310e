using System;
using System.CodeDom.Compiler;
using System.Diagnostics;
using System.ServiceModel;
using System.ServiceModel.Channels;
using System.Threading.Tasks;

namespace Pelvenor.CourseMaterialsPortal.Business.AccountingService
{
	[DebuggerStepThrough]
	[GeneratedCode("System.ServiceModel", "4.0.0.0")]
	public class AccountingServiceClient : ClientBase<IAccountingService>, IAccountingService
	{
		public AccountingServiceClient()
		{
		}

		public AccountingServiceClient(Binding binding, EndpointAddress remoteAddress) : base(binding, remoteAddress)
		{
		}

		public bool Ping()
		{
			return Channel.Ping();
		}

		public Task<bool> PingAsync()
		{
			return Channel.PingAsync();
		}

		public bool IsAuthorizedToAccount(string accountNumber, string emailAddress)
		{
			return Channel.IsAuthorizedToAccount(accountNumber, emailAddress);
		}

		public Task<bool> IsAuthorizedToAccountAsync(string accountNumber, string emailAddress)
		{
			return Channel.IsAuthorizedToAccountAsync(accountNumber, emailAddress);
		}

		public bool IsAccountValid(string accountNumber)
		{
			return Channel.IsAccountValid(accountNumber);
		}

		public Task<bool> IsAccountValidAsync(string accountNumber)
		{
			return Channel.IsAccountValidAsync(accountNumber);
		}

		public string ProcessTransaction(Transaction transaction)
		{
			return Channel.ProcessTransaction(transaction);
		}

		public Task<string> ProcessTransactionAsync(Transaction transaction)
		{
			return Channel.ProcessTransactionAsync(transaction);
		}

		public System.Collections.Generic.List<Account> GetPersonalAccountBalances(string iNumber)
		{
			return Channel.GetPersonalAccountBalances(iNumber);
		}

		public Task<System.Collections.Generic.List<Account>> GetPersonalAccountBalancesAsync(string iNumber)
		{
			return Channel.GetPersonalAccountBalancesAsync(iNumber);
		}

		public System.Collections.Generic.List<Entry> GetAccountHistoryByDateRange(string accountNumber, DateTime startDate, DateTime endDate)
		{
			return Channel.GetAccountHistoryByDateRange(accountNumber, startDate, endDate);
		}

		public Task<System.Collections.Generic.List<Entry>> GetAccountHistoryByDateRangeAsync(string accountNumber, DateTime startDate, DateTime endDate)
		{
			return Channel.GetAccountHistoryByDateRangeAsync(accountNumber, startDate, endDate);
		}

		public System.Collections.Generic.List<Entry> GetAccountHistory(string accountNumber)
		{
			return Channel.GetAccountHistory(accountNumber);
		}

		public Task<System.Collections.Generic.List<Entry>> GetAccountHistoryAsync(string accountNumber)
		{
			return Channel.GetAccountHistoryAsync(accountNumber);
		}

		public System.Collections.Generic.List<Entry> GetAccountHistoryByTransactionDate(string accountNumber, DateTime startDate, DateTime endDate)
		{
			return Channel.GetAccountHistoryByTransactionDate(accountNumber, startDate, endDate);
		}

		public Task<System.Collections.Generic.List<Entry>> GetAccountHistoryByTransactionDateAsync(string accountNumber, DateTime startDate, DateTime endDate)
		{
			return Channel.GetAccountHistoryByTransactionDateAsync(accountNumber, startDate, endDate);
		}

		public decimal GetBalanceSummary(string iNumber)
		{
			return Channel.GetBalanceSummary(iNumber);
		}

		public Task<decimal> GetBalanceSummaryAsync(string iNumber)
		{
			return Channel.GetBalanceSummaryAsync(iNumber);
		}

		public decimal GetCurrentGLAccountBalance(string accountNumber)
		{
			return Channel.GetCurrentGLAccountBalance(accountNumber);
		}

		public Task<decimal> GetCurrentGLAccountBalanceAsync(string accountNumber)
		{
			return Channel.GetCurrentGLAccountBalanceAsync(accountNumber);
		}

		public System.Collections.Generic.List<Note> GetNotes(string iNumber)
		{
			return Channel.GetNotes(iNumber);
		}

		public Task<System.Collections.Generic.List<Note>> GetNotesAsync(string iNumber)
		{
			return Channel.GetNotesAsync(iNumber);
		}

		public void InsertNote(string iNumber, string noteText)
		{
			Channel.InsertNote(iNumber, noteText);
		}

		public Task InsertNoteAsync(string iNumber, string noteText)
		{
			return Channel.InsertNoteAsync(iNumber, noteText);
		}

		public decimal GetCardAccountCurrentBalance(CardAccountType cardAccountType, string iNumber)
		{
			return Channel.GetCardAccountCurrentBalance(cardAccountType, iNumber);
		}

		public Task<decimal> GetCardAccountCurrentBalanceAsync(CardAccountType cardAccountType, string iNumber)
		{
			return Channel.GetCardAccountCurrentBalanceAsync(cardAccountType, iNumber);
		}

		public System.Collections.Generic.List<CardAccountTransaction> GetCardAccountHistory(string iNumber, CardAccountType cardAccountType)
		{
			return Channel.GetCardAccountHistory(iNumber, cardAccountType);
		}

		public Task<System.Collections.Generic.List<CardAccountTransaction>> GetCardAccountHistoryAsync(string iNumber, CardAccountType cardAccountType)
		{
			return Channel.GetCardAccountHistoryAsync(iNumber, cardAccountType);
		}

		public void UpdateCardAccountBalance(CardAccountType cardAccountType, string iNumber, decimal amount)
		{
			Channel.UpdateCardAccountBalance(cardAccountType, iNumber, amount);
		}

		public Task UpdateCardAccountBalanceAsync(CardAccountType cardAccountType, string iNumber, decimal amount)
		{
			return Channel.UpdateCardAccountBalanceAsync(cardAccountType, iNumber, amount);
		}

		public System.Collections.Generic.List<string> GetPeopleINumbersWithAccountBalances()
		{
			return Channel.GetPeopleINumbersWithAccountBalances();
		}

		public Task<System.Collections.Generic.List<string>> GetPeopleINumbersWithAccountBalancesAsync()
		{
			return Channel.GetPeopleINumbersWithAccountBalancesAsync();
		}

		public System.Collections.Generic.List<OffCampusCustomer> GetOffCampusCustomers()
		{
			return Channel.GetOffCampusCustomers();
		}

		public Task<System.Collections.Generic.List<OffCampusCustomer>> GetOffCampusCustomersAsync()
		{
			return Channel.GetOffCampusCustomersAsync();
		}

		public OffCampusCustomer GetOffCampusCustomer(string iNumber)
		{
			return Channel.GetOffCampusCustomer(iNumber);
		}

		public Task<OffCampusCustomer> GetOffCampusCustomerAsync(string iNumber)
		{
			return Channel.GetOffCampusCustomerAsync(iNumber);
		}

		public System.Collections.Generic.List<GLAccountSegment> GetGLAccountSegments()
		{
			return Channel.GetGLAccountSegments();
		}

		public Task<System.Collections.Generic.List<GLAccountSegment>> GetGLAccountSegmentsAsync()
		{
			return Channel.GetGLAccountSegmentsAsync();
		}

		public System.Collections.Generic.List<GLObjectSegment> GetGLObjectSegments()
		{
			return Channel.GetGLObjectSegments();
		}

		public Task<System.Collections.Generic.List<GLObjectSegment>> GetGLObjectSegmentsAsync()
		{
			return Channel.GetGLObjectSegmentsAsync();
		}

		public System.Collections.Generic.List<CashierHold> GetCashierHolds(string iNumber)
		{
			return Channel.GetCashierHolds(iNumber);
		}

		public Task<System.Collections.Generic.List<CashierHold>> GetCashierHoldsAsync(string iNumber)
		{
			return Channel.GetCashierHoldsAsync(iNumber);
		}

		public decimal GetAnticipatedHealthInsuranceCharge(string iNumber)
		{
			return Channel.GetAnticipatedHealthInsuranceCharge(iNumber);
		}

		public Task<decimal> GetAnticipatedHealthInsuranceChargeAsync(string iNumber)
		{
			return Channel.GetAnticipatedHealthInsuranceChargeAsync(iNumber);
		}

		public decimal GetAnticipatedHealthInsuranceChargeForTerm(string iNumber, string semesterCode, int schoolYear)
		{
			return Channel.GetAnticipatedHealthInsuranceChargeForTerm(iNumber, semesterCode, schoolYear);
		}

		public Task<decimal> GetAnticipatedHealthInsuranceChargeForTermAsync(string iNumber, string semesterCode, int schoolYear)
		{
			return Channel.GetAnticipatedHealthInsuranceChargeForTermAsync(iNumber, semesterCode, schoolYear);
		}

		public decimal GetAnticipatedHousingCharge(string iNumber, string semesterCode, int schoolYear)
		{
			return Channel.GetAnticipatedHousingCharge(iNumber, semesterCode, schoolYear);
		}

		public Task<decimal> GetAnticipatedHousingChargeAsync(string iNumber, string semesterCode, int schoolYear)
		{
			return Channel.GetAnticipatedHousingChargeAsync(iNumber, semesterCode, schoolYear);
		}

		public decimal GetUnpostedHousingCharge(string iNumber)
		{
			return Channel.GetUnpostedHousingCharge(iNumber);
		}

		public Task<decimal> GetUnpostedHousingChargeAsync(string iNumber)
		{
			return Channel.GetUnpostedHousingChargeAsync(iNumber);
		}

		public decimal GetAnticipatedTuitionCharge(string iNumber, string semesterCode, int schoolYear)
		{
			return Channel.GetAnticipatedTuitionCharge(iNumber, semesterCode, schoolYear);
		}

		public Task<decimal> GetAnticipatedTuitionChargeAsync(string iNumber, string semesterCode, int schoolYear)
		{
			return Channel.GetAnticipatedTuitionChargeAsync(iNumber, semesterCode, schoolYear);
		}

		public decimal GetAnticipatedTuitionWaiver(string iNumber, string semesterCode, int schoolYear)
		{
			return Channel.GetAnticipatedTuitionWaiver(iNumber, semesterCode, schoolYear);
		}

		public Task<decimal> GetAnticipatedTuitionWaiverAsync(string iNumber, string semesterCode, int schoolYear)
		{
			return Channel.GetAnticipatedTuitionWaiverAsync(iNumber, semesterCode, schoolYear);
		}

		public string ProcessDiningDollars(DiningDollarsData diningDollarsData)
		{
			return Channel.ProcessDiningDollars(diningDollarsData);
		}

		public Task<string> ProcessDiningDollarsAsync(DiningDollarsData diningDollarsData)
		{
			return Channel.ProcessDiningDollarsAsync(diningDollarsData);
		}

		public System.Collections.Generic.List<BankHoliday> GetBankHolidaysForYear(int year)
		{
			return Channel.GetBankHolidaysForYear(year);
		}

		public Task<System.Collections.Generic.List<BankHoliday>> GetBankHolidaysForYearAsync(int year)
		{
			return Channel.GetBankHolidaysForYearAsync(year);
		}

		public ArAccountBalances GetArAccountBalances(string accountNumber)
		{
			return Channel.GetArAccountBalances(accountNumber);
		}

		public Task<ArAccountBalances> GetArAccountBalancesAsync(string accountNumber)
		{
			return Channel.GetArAccountBalancesAsync(accountNumber);
		}

		public void LogAdmissionsApplicationFeePaid(string iNumber, DateTime datePaid)
		{
			Channel.LogAdmissionsApplicationFeePaid(iNumber, datePaid);
		}

		public Task LogAdmissionsApplicationFeePaidAsync(string iNumber, DateTime datePaid)
		{
			return Channel.LogAdmissionsApplicationFeePaidAsync(iNumber, datePaid);
		}

		public System.Collections.Generic.List<FinancialAid> GetAcceptedFinancialAid(string iNumber, string semesterCode, int schoolYear)
		{
			return Channel.GetAcceptedFinancialAid(iNumber, semesterCode, schoolYear);
		}

		public Task<System.Collections.Generic.List<FinancialAid>> GetAcceptedFinancialAidAsync(string iNumber, string semesterCode, int schoolYear)
		{
			return Channel.GetAcceptedFinancialAidAsync(iNumber, semesterCode, schoolYear);
		}

		public void PrintCashierCheck(string iNumber, string submittedBy, string source, decimal amount, string account, string message)
		{
			Channel.PrintCashierCheck(iNumber, submittedBy, source, amount, account, message);
		}

		public Task PrintCashierCheckAsync(string iNumber, string submittedBy, string source, decimal amount, string account, string message)
		{
			return Channel.PrintCashierCheckAsync(iNumber, submittedBy, source, amount, account, message);
		}

		public bool IsValidEPaymentTransaction(string ePaymentTransactionNumber, string ePaymentCustomerCode, decimal expectedTotalPaid)
		{
			return Channel.IsValidEPaymentTransaction(ePaymentTransactionNumber, ePaymentCustomerCode, expectedTotalPaid);
		}

		public Task<bool> IsValidEPaymentTransactionAsync(string ePaymentTransactionNumber, string ePaymentCustomerCode, decimal expectedTotalPaid)
		{
			return Channel.IsValidEPaymentTransactionAsync(ePaymentTransactionNumber, ePaymentCustomerCode, expectedTotalPaid);
		}

		public System.Collections.Generic.List<Transaction> GetTransactionsWhereReferenceAndSourceStartWith(string reference, string source)
		{
			return Channel.GetTransactionsWhereReferenceAndSourceStartWith(reference, source);
		}

		public Task<System.Collections.Generic.List<Transaction>> GetTransactionsWhereReferenceAndSourceStartWithAsync(string reference, string source)
		{
			return Channel.GetTransactionsWhereReferenceAndSourceStartWithAsync(reference, source);
		}

		public System.Collections.Generic.List<PaymentPlanEnrollment> GetActivePaymentPlanEnrollments(string iNumber)
		{
			return Channel.GetActivePaymentPlanEnrollments(iNumber);
		}

		public Task<System.Collections.Generic.List<PaymentPlanEnrollment>> GetActivePaymentPlanEnrollmentsAsync(string iNumber)
		{
			return Channel.GetActivePaymentPlanEnrollmentsAsync(iNumber);
		}

		public decimal GetHealthInsuranceChargeForTerm(string iNumber, string semesterCode, string subsessionCode, int schoolYear)
		{
			return Channel.GetHealthInsuranceChargeForTerm(iNumber, semesterCode, subsessionCode, schoolYear);
		}

		public Task<decimal> GetHealthInsuranceChargeForTermAsync(string iNumber, string semesterCode, string subsessionCode, int schoolYear)
		{
			return Channel.GetHealthInsuranceChargeForTermAsync(iNumber, semesterCode, subsessionCode, schoolYear);
		}

		public System.Collections.Generic.List<TuitionAndFeesDetail> GetPostedTuitionAndFeesByDateRange(DateTime fromDate, DateTime toDate)
		{
			return Channel.GetPostedTuitionAndFeesByDateRange(fromDate, toDate);
		}

		public Task<System.Collections.Generic.List<TuitionAndFeesDetail>> GetPostedTuitionAndFeesByDateRangeAsync(DateTime fromDate, DateTime toDate)
		{
			return Channel.GetPostedTuitionAndFeesByDateRangeAsync(fromDate, toDate);
		}

		public TuitionAndFees GetTuitionAndFeesForTerm(string iNumber, string semesterCode, int schoolYear)
		{
			return Channel.GetTuitionAndFeesForTerm(iNumber, semesterCode, schoolYear);
		}

		public Task<TuitionAndFees> GetTuitionAndFeesForTermAsync(string iNumber, string semesterCode, int schoolYear)
		{
			return Channel.GetTuitionAndFeesForTermAsync(iNumber, semesterCode, schoolYear);
		}

		public TitleIVAuthorization GetPersonTitleIVAuthorization(string iNumber)
		{
			return Channel.GetPersonTitleIVAuthorization(iNumber);
		}

		public Task<TitleIVAuthorization> GetPersonTitleIVAuthorizationAsync(string iNumber)
		{
			return Channel.GetPersonTitleIVAuthorizationAsync(iNumber);
		}

		public void UpdatePersonTitleIVAuthorization(TitleIVAuthorization authorization)
		{
			Channel.UpdatePersonTitleIVAuthorization(authorization);
		}

		public Task UpdatePersonTitleIVAuthorizationAsync(TitleIVAuthorization authorization)
		{
			return Channel.UpdatePersonTitleIVAuthorizationAsync(authorization);
		}

		public System.Collections.Generic.List<ApHistory> GetFilteredApHistories(ApHistoryFilter filter)
		{
			return Channel.GetFilteredApHistories(filter);
		}

		public Task<System.Collections.Generic.List<ApHistory>> GetFilteredApHistoriesAsync(ApHistoryFilter filter)
		{
			return Channel.GetFilteredApHistoriesAsync(filter);
		}

		public GLAccountSegment GetGLAccountSegment(string accountCode)
		{
			return Channel.GetGLAccountSegment(accountCode);
		}

		public Task<GLAccountSegment> GetGLAccountSegmentAsync(string accountCode)
		{
			return Channel.GetGLAccountSegmentAsync(accountCode);
		}

		public TuitionRate GetChargedOrCurrentTuitionRateForTerm(string iNumber, string semesterCode, int schoolYear)
		{
			return Channel.GetChargedOrCurrentTuitionRateForTerm(iNumber, semesterCode, schoolYear);
		}

		public Task<TuitionRate> GetChargedOrCurrentTuitionRateForTermAsync(string iNumber, string semesterCode, int schoolYear)
		{
			return Channel.GetChargedOrCurrentTuitionRateForTermAsync(iNumber, semesterCode, schoolYear);
		}

		public void ProcessGuiTransaction(GuiTransaction guiTransaction)
		{
			Channel.ProcessGuiTransaction(guiTransaction);
		}

		public Task ProcessGuiTransactionAsync(GuiTransaction guiTransaction)
		{
			return Channel.ProcessGuiTransactionAsync(guiTransaction);
		}

		public GLFullAccountNumber GetGLFullAccountNumber(string fullAccountCode)
		{
			return Channel.GetGLFullAccountNumber(fullAccountCode);
		}

		public Task<GLFullAccountNumber> GetGLFullAccountNumberAsync(string fullAccountCode)
		{
			return Channel.GetGLFullAccountNumberAsync(fullAccountCode);
		}

		public System.Collections.Generic.List<GLFullAccountNumber> GetGLFullAccountNumbers()
		{
			return Channel.GetGLFullAccountNumbers();
		}

		public Task<System.Collections.Generic.List<GLFullAccountNumber>> GetGLFullAccountNumbersAsync()
		{
			return Channel.GetGLFullAccountNumbersAsync();
		}

		public System.Collections.Generic.List<Disbursement> GetStudentDisbursements(string iNumber, string sessionCode, int sessionYear, int federalAwardYear, string awardType, string awardSubtype)
		{
			return Channel.GetStudentDisbursements(iNumber, sessionCode, sessionYear, federalAwardYear, awardType, awardSubtype);
		}

		public Task<System.Collections.Generic.List<Disbursement>> GetStudentDisbursementsAsync(string iNumber, string sessionCode, int sessionYear, int federalAwardYear, string awardType, string awardSubtype)
		{
			return Channel.GetStudentDisbursementsAsync(iNumber, sessionCode, sessionYear, federalAwardYear, awardType, awardSubtype);
		}

		public System.Collections.Generic.List<Disbursement> GetFilteredStudentDisbursements(DisbursementFilter filter)
		{
			return Channel.GetFilteredStudentDisbursements(filter);
		}

		public Task<System.Collections.Generic.List<Disbursement>> GetFilteredStudentDisbursementsAsync(DisbursementFilter filter)
		{
			return Channel.GetFilteredStudentDisbursementsAsync(filter);
		}

		public System.Collections.Generic.List<Disbursement> GetUnreconciledDisbursements(UnreconciledDisbursementsFilter filter)
		{
			return Channel.GetUnreconciledDisbursements(filter);
		}

		public Task<System.Collections.Generic.List<Disbursement>> GetUnreconciledDisbursementsAsync(UnreconciledDisbursementsFilter filter)
		{
			return Channel.GetUnreconciledDisbursementsAsync(filter);
		}

		public System.Collections.Generic.List<Disbursement> GetReconciledDisbursements(ReconciledDisbursementsFilter filter)
		{
			return Channel.GetReconciledDisbursements(filter);
		}

		public Task<System.Collections.Generic.List<Disbursement>> GetReconciledDisbursementsAsync(ReconciledDisbursementsFilter filter)
		{
			return Channel.GetReconciledDisbursementsAsync(filter);
		}

		public void ReconcileDisbursements(System.Collections.Generic.List<Disbursement> disbursements)
		{
			Channel.ReconcileDisbursements(disbursements);
		}

		public Task ReconcileDisbursementsAsync(System.Collections.Generic.List<Disbursement> disbursements)
		{
			return Channel.ReconcileDisbursementsAsync(disbursements);
		}

		public void AddDisbursement(Disbursement disbursement)
		{
			Channel.AddDisbursement(disbursement);
		}

		public Task AddDisbursementAsync(Disbursement disbursement)
		{
			return Channel.AddDisbursementAsync(disbursement);
		}

		public System.Collections.Generic.List<TuitionWaiver> GetTuitionWaivers(TuitionWaiverFilter filter)
		{
			return Channel.GetTuitionWaivers(filter);
		}

		public Task<System.Collections.Generic.List<TuitionWaiver>> GetTuitionWaiversAsync(TuitionWaiverFilter filter)
		{
			return Channel.GetTuitionWaiversAsync(filter);
		}

		public System.Collections.Generic.List<TuitionWaiverRecipient> GetFilteredTuitionWaiverRecipients(TuitionWaiverRecipientFilter filter)
		{
			return Channel.GetFilteredTuitionWaiverRecipients(filter);
		}

		public Task<System.Collections.Generic.List<TuitionWaiverRecipient>> GetFilteredTuitionWaiverRecipientsAsync(TuitionWaiverRecipientFilter filter)
		{
			return Channel.GetFilteredTuitionWaiverRecipientsAsync(filter);
		}

		public TuitionRate GetTuitionRate(string billType, bool ldsRate, string sessionCode, int year)
		{
			return Channel.GetTuitionRate(billType, ldsRate, sessionCode, year);
		}

		public Task<TuitionRate> GetTuitionRateAsync(string billType, bool ldsRate, string sessionCode, int year)
		{
			return Channel.GetTuitionRateAsync(billType, ldsRate, sessionCode, year);
		}

		public ScholarshipInformation GetScholarshipAccountInformation(string scholarshipType)
		{
			return Channel.GetScholarshipAccountInformation(scholarshipType);
		}

		public Task<ScholarshipInformation> GetScholarshipAccountInformationAsync(string scholarshipType)
		{
			return Channel.GetScholarshipAccountInformationAsync(scholarshipType);
		}

		public void ProcessPaymentRequest(PaymentRequest paymentRequest, bool isTravelRequest)
		{
			Channel.ProcessPaymentRequest(paymentRequest, isTravelRequest);
		}

		public Task ProcessPaymentRequestAsync(PaymentRequest paymentRequest, bool isTravelRequest)
		{
			return Channel.ProcessPaymentRequestAsync(paymentRequest, isTravelRequest);
		}

		public System.Collections.Generic.List<Ap1099Type> GetAp1099Types()
		{
			return Channel.GetAp1099Types();
		}

		public Task<System.Collections.Generic.List<Ap1099Type>> GetAp1099TypesAsync()
		{
			return Channel.GetAp1099TypesAsync();
		}

		public System.Collections.Generic.List<GeneralLedgerAccountAuthorization> GetGeneralLedgerAccountAuthorizations(GeneralLedgerAccountAuthorizationFilter filter)
		{
			return Channel.GetGeneralLedgerAccountAuthorizations(filter);
		}

		public Task<System.Collections.Generic.List<GeneralLedgerAccountAuthorization>> GetGeneralLedgerAccountAuthorizationsAsync(GeneralLedgerAccountAuthorizationFilter filter)
		{
			return Channel.GetGeneralLedgerAccountAuthorizationsAsync(filter);
		}

		public System.Collections.Generic.List<ArAccountSummary> GetAccountSummaries(ArAccountSummaryFilter filter)
		{
			return Channel.GetAccountSummaries(filter);
		}

		public Task<System.Collections.Generic.List<ArAccountSummary>> GetAccountSummariesAsync(ArAccountSummaryFilter filter)
		{
			return Channel.GetAccountSummariesAsync(filter);
		}

		public System.Collections.Generic.List<ArAccountDetail> GetAccountDetails(ArAccountDetailFilter filter)
		{
			return Channel.GetAccountDetails(filter);
		}

		public Task<System.Collections.Generic.List<ArAccountDetail>> GetAccountDetailsAsync(ArAccountDetailFilter filter)
		{
			return Channel.GetAccountDetailsAsync(filter);
		}

		public System.Collections.Generic.List<PaymentRequest> GetPaymentRequests(PaymentRequestFilter filter)
		{
			return Channel.GetPaymentRequests(filter);
		}

		public Task<System.Collections.Generic.List<PaymentRequest>> GetPaymentRequestsAsync(PaymentRequestFilter filter)
		{
			return Channel.GetPaymentRequestsAsync(filter);
		}

		public bool HasDirectDepositInfo(string iNumber)
		{
			return Channel.HasDirectDepositInfo(iNumber);
		}

		public Task<bool> HasDirectDepositInfoAsync(string iNumber)
		{
			return Channel.HasDirectDepositInfoAsync(iNumber);
		}

		public string GetDefaultTermCode(PaymentRequestType paymentRequestType)
		{
			return Channel.GetDefaultTermCode(paymentRequestType);
		}

		public Task<string> GetDefaultTermCodeAsync(PaymentRequestType paymentRequestType)
		{
			return Channel.GetDefaultTermCodeAsync(paymentRequestType);
		}

		public System.Collections.Generic.List<ArAccountWriteOff> GetArAccountWriteOffs(ArAccountWriteOffFilter filter)
		{
			return Channel.GetArAccountWriteOffs(filter);
		}

		public Task<System.Collections.Generic.List<ArAccountWriteOff>> GetArAccountWriteOffsAsync(ArAccountWriteOffFilter filter)
		{
			return Channel.GetArAccountWriteOffsAsync(filter);
		}

		public bool IsGlAccountValid(GlAccountValidationFilter filter)
		{
			return Channel.IsGlAccountValid(filter);
		}

		public Task<bool> IsGlAccountValidAsync(GlAccountValidationFilter filter)
		{
			return Channel.IsGlAccountValidAsync(filter);
		}

		public System.Collections.Generic.List<CellPhoneDetails> GetUserCellPhoneDetails(string inumber)
		{
			return Channel.GetUserCellPhoneDetails(inumber);
		}

		public Task<System.Collections.Generic.List<CellPhoneDetails>> GetUserCellPhoneDetailsAsync(string inumber)
		{
			return Channel.GetUserCellPhoneDetailsAsync(inumber);
		}

		public bool CheckCellPhoneAuthorization(string inumber)
		{
			return Channel.CheckCellPhoneAuthorization(inumber);
		}

		public Task<bool> CheckCellPhoneAuthorizationAsync(string inumber)
		{
			return Channel.CheckCellPhoneAuthorizationAsync(inumber);
		}

		public System.Collections.Generic.List<CellPhoneBillingHistory> GetUserCellPhoneBillingHistory(string inumber, string cellPhoneNumber)
		{
			return Channel.GetUserCellPhoneBillingHistory(inumber, cellPhoneNumber);
		}

		public Task<System.Collections.Generic.List<CellPhoneBillingHistory>> GetUserCellPhoneBillingHistoryAsync(string inumber, string cellPhoneNumber)
		{
			return Channel.GetUserCellPhoneBillingHistoryAsync(inumber, cellPhoneNumber);
		}

		public System.Collections.Generic.List<CellPhoneBillingHistoryDetail> GetUserCellPhoneBillingHistoryDetail(string inumber, string cellPhoneNumber, string billData)
		{
			return Channel.GetUserCellPhoneBillingHistoryDetail(inumber, cellPhoneNumber, billData);
		}

		public Task<System.Collections.Generic.List<CellPhoneBillingHistoryDetail>> GetUserCellPhoneBillingHistoryDetailAsync(string inumber, string cellPhoneNumber, string billData)
		{
			return Channel.GetUserCellPhoneBillingHistoryDetailAsync(inumber, cellPhoneNumber, billData);
		}

		public ArControlInfo GetArControlInfo()
		{
			return Channel.GetArControlInfo();
		}

		public Task<ArControlInfo> GetArControlInfoAsync()
		{
			return Channel.GetArControlInfoAsync();
		}

		public System.Collections.Generic.List<ArAccountDetail> GetAllPersonsLibraryFinesPaidSince(DateTime date)
		{
			return Channel.GetAllPersonsLibraryFinesPaidSince(date);
		}

		public Task<System.Collections.Generic.List<ArAccountDetail>> GetAllPersonsLibraryFinesPaidSinceAsync(DateTime date)
		{
			return Channel.GetAllPersonsLibraryFinesPaidSinceAsync(date);
		}

		public System.Collections.Generic.List<AccountCrossWalkLine> GetAccountCrossWalk()
		{
			return Channel.GetAccountCrossWalk();
		}

		public Task<System.Collections.Generic.List<AccountCrossWalkLine>> GetAccountCrossWalkAsync()
		{
			return Channel.GetAccountCrossWalkAsync();
		}

		public void SyncValidAccounts(System.Collections.Generic.List<ValidAccount> validAccounts)
		{
			Channel.SyncValidAccounts(validAccounts);
		}

		public Task SyncValidAccountsAsync(System.Collections.Generic.List<ValidAccount> validAccounts)
		{
			return Channel.SyncValidAccountsAsync(validAccounts);
		}

		public void SyncValidDepartments(System.Collections.Generic.List<ValidDepartment> validDepartments)
		{
			Channel.SyncValidDepartments(validDepartments);
		}

		public Task SyncValidDepartmentsAsync(System.Collections.Generic.List<ValidDepartment> validDepartments)
		{
			return Channel.SyncValidDepartmentsAsync(validDepartments);
		}

		public void SyncValidDepartmentAuthorizations(System.Collections.Generic.List<ValidDepartmentAuthorization> validDepartmentAuthorizations)
		{
			Channel.SyncValidDepartmentAuthorizations(validDepartmentAuthorizations);
		}

		public Task SyncValidDepartmentAuthorizationsAsync(System.Collections.Generic.List<ValidDepartmentAuthorization> validDepartmentAuthorizations)
		{
			return Channel.SyncValidDepartmentAuthorizationsAsync(validDepartmentAuthorizations);
		}

		public void SyncValidObjectCodes(System.Collections.Generic.List<ValidObjectCode> validObjectCodes)
		{
			Channel.SyncValidObjectCodes(validObjectCodes);
		}

		public Task SyncValidObjectCodesAsync(System.Collections.Generic.List<ValidObjectCode> validObjectCodes)
		{
			return Channel.SyncValidObjectCodesAsync(validObjectCodes);
		}

		public void SyncValidJournalSources(System.Collections.Generic.List<ValidJournalSource> validJournalSources)
		{
			Channel.SyncValidJournalSources(validJournalSources);
		}

		public Task SyncValidJournalSourcesAsync(System.Collections.Generic.List<ValidJournalSource> validJournalSources)
		{
			return Channel.SyncValidJournalSourcesAsync(validJournalSources);
		}

		public void SyncValidAssets(System.Collections.Generic.List<ValidAsset> validAssets)
		{
			Channel.SyncValidAssets(validAssets);
		}

		public Task SyncValidAssetsAsync(System.Collections.Generic.List<ValidAsset> validAssets)
		{
			return Channel.SyncValidAssetsAsync(validAssets);
		}

		public System.Collections.Generic.List<ValidCustomer> GetValidCustomers()
		{
			return Channel.GetValidCustomers();
		}

		public Task<System.Collections.Generic.List<ValidCustomer>> GetValidCustomersAsync()
		{
			return Channel.GetValidCustomersAsync();
		}

		public string UpsertValidCustomer(ValidCustomer validCustomer)
		{
			return Channel.UpsertValidCustomer(validCustomer);
		}

		public Task<string> UpsertValidCustomerAsync(ValidCustomer validCustomer)
		{
			return Channel.UpsertValidCustomerAsync(validCustomer);
		}

		public System.Collections.Generic.List<TransactionQueueItem> GetUnpostedTransactionQueueItems()
		{
			return Channel.GetUnpostedTransactionQueueItems();
		}

		public Task<System.Collections.Generic.List<TransactionQueueItem>> GetUnpostedTransactionQueueItemsAsync()
		{
			return Channel.GetUnpostedTransactionQueueItemsAsync();
		}

		public void SetTransactionQueueItemAsPosted(int id)
		{
			Channel.SetTransactionQueueItemAsPosted(id);
		}

		public Task SetTransactionQueueItemAsPostedAsync(int id)
		{
			return Channel.SetTransactionQueueItemAsPostedAsync(id);
		}

		public void SetTransactionQueueItemAsInProcess(int id)
		{
			Channel.SetTransactionQueueItemAsInProcess(id);
		}

		public Task SetTransactionQueueItemAsInProcessAsync(int id)
		{
			return Channel.SetTransactionQueueItemAsInProcessAsync(id);
		}

		public System.Collections.Generic.List<CourseFee> GetActiveCourseFees()
		{
			return Channel.GetActiveCourseFees();
		}

		public Task<System.Collections.Generic.List<CourseFee>> GetActiveCourseFeesAsync()
		{
			return Channel.GetActiveCourseFeesAsync();
		}

		public System.Collections.Generic.List<CheckPrintingItem> GetFederalCheckPrintingItems()
		{
			return Channel.GetFederalCheckPrintingItems();
		}

		public Task<System.Collections.Generic.List<CheckPrintingItem>> GetFederalCheckPrintingItemsAsync()
		{
			return Channel.GetFederalCheckPrintingItemsAsync();
		}

		public System.Collections.Generic.List<CheckPrintingItem> GetNonFederalCheckPrintingItems()
		{
			return Channel.GetNonFederalCheckPrintingItems();
		}

		public Task<System.Collections.Generic.List<CheckPrintingItem>> GetNonFederalCheckPrintingItemsAsync()
		{
			return Channel.GetNonFederalCheckPrintingItemsAsync();
		}

		public System.Collections.Generic.List<ARAccountsPayableItem> GetARAccountsPayableItems()
		{
			return Channel.GetARAccountsPayableItems();
		}

		public Task<System.Collections.Generic.List<ARAccountsPayableItem>> GetARAccountsPayableItemsAsync()
		{
			return Channel.GetARAccountsPayableItemsAsync();
		}

		public ValidAccount GetSummaryAccountForARType(int arTypeCode)
		{
			return Channel.GetSummaryAccountForARType(arTypeCode);
		}

		public Task<ValidAccount> GetSummaryAccountForARTypeAsync(int arTypeCode)
		{
			return Channel.GetSummaryAccountForARTypeAsync(arTypeCode);
		}
	}
}
