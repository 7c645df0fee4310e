/*
 * Looks up tuition rates for an academic session through the accounting service client. The three
 * virtual methods pass the inumber, the session's code and the session's year to
 * GetChargedOrCurrentTuitionRateForTerm. They return either the whole rate or one field of it. The
 * general lookups call GetTuitionRate with a bill type or code, a session code and a separately
 * supplied year, passing true for its flag.
 */
using System.Collections.Generic;
using Pelvenor.CourseMaterialsPortal.Business.Services;

namespace Pelvenor.CourseMaterialsPortal.Business
{
    public class AccountingServiceBusiness
    {
        private readonly TermService _termService;
        private readonly AccountingService.AccountingServiceClient _accountingService;

        public AccountingServiceBusiness(TermService termService, AccountingService.AccountingServiceClient accountingService)
        {
            _termService = termService;
            _accountingService = accountingService;
        }

        public virtual string GetBillTypeForSession(PersonService.AcademicSession session, string inumber)
        {
            
            return _accountingService.GetChargedOrCurrentTuitionRateForTerm(inumber, session.SessionCode, session.Year).BillType;
        }

        public virtual decimal? GetPerCreditTuitionRateForSession(PersonService.AcademicSession session, string inumber)
        {
            var tuition = _accountingService.GetChargedOrCurrentTuitionRateForTerm(inumber, session.SessionCode, session.Year);
            // A session billed as ONLNHIGH returns null, so callers get no per-credit figure for
            // that bill type even if the rate record carries one.
            if (tuition.BillType == "ONLNHIGH")
            {
                return null;
            }
            return tuition.PerCreditAmount;
        }

        public virtual AccountingService.TuitionRate GetTuitionRateForSession(PersonService.AcademicSession session, string inumber)
        {
            return _accountingService.GetChargedOrCurrentTuitionRateForTerm(inumber, session.SessionCode, session.Year);
        }

        public AccountingService.TuitionRate GetGeneralTuitionRateForSession(string billType, PersonService.AcademicSession session, int year)
        {
            // Takes the year from the year argument rather than from session.Year, so the two can
            // differ.
            return _accountingService.GetTuitionRate(billType, true, session.SessionCode, year);
        }

        /// <summary>
        /// Calls GetTuitionRate once per code and keeps only rates whose per-credit amount is at
        /// most the given rate. With rate 300, amounts of 250 and 300 are kept and 325 is dropped.
        /// An empty code list gives an empty result.
        /// </summary>
        public List<AccountingService.TuitionRate> GetTuitionRatesByCodesAndSessionLessThanOrEqualToRate(List<RegistrationService.Code> codes, string sessionCode, int year, decimal rate)
        {
            var tuitions = new List<AccountingService.TuitionRate>();
            foreach(var code in codes)
            {
                var tuition = _accountingService.GetTuitionRate(code.CodeValue, true, sessionCode, year);
                if(tuition.PerCreditAmount <= rate)
                {
                    tuitions.Add(tuition);
                }
            }
            return tuitions;
        }
    }
}
