/*
 * Works out a percentage materials charge for each subsidized student of a term and splits the
 * students by a limit. RunAsync loads the students from SubsidizedStudents and starts the
 * registration lookup without awaiting it. While that runs, it fills per-credit tuition rates from
 * accounting, then sums each student's credits in the requested blocks. The same StudentToCharge
 * objects are changed in place at each step, so rates and credits must be set before the amount is
 * computed. Students without credits are dropped. The rest are split into Valid and Invalid by
 * comparing the amount with cut-off × 12 × 10%.
 */
using Pelvenor.CourseMaterialsPortal.Business.AccountingService;
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.RegistrationService;
using SubSession = Pelvenor.CourseMaterialsPortal.Business.PersonService.SubSession;
using Pelvenor.CourseMaterialsPortal.Business.Services;
using Pelvenor.CourseMaterialsPortal.Business.Services.Adoption;
using Pelvenor.CourseMaterialsPortal.Business.Tasks.GetTuitionRatesFromAccounting;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Threading.Tasks;

namespace Pelvenor.CourseMaterialsPortal.Business.Tasks.GetStudentsToCharge
{
    public class GetStudentsToChargeTask : ITaskAsync<GetStudentsToChargeRequest, GetStudentsToChargeResponse>
    {
        private CourseMaterialsPortalBusiness _business;
        private CourseMaterialsModel _context;
        private IAccountingService _accountingService;
        private IRegistrationService _registrationService;
        /// <summary>
        /// Per-credit rate supplied by the caller; together with the other two fields it sets the
        /// upper limit for a Valid charge.
        /// </summary>
        private readonly decimal _subsidizedCutOffRate;        
        private int _creditChargeCap = 12;
        /// <summary>
        /// Held as a whole percent and divided by 100 wherever it is used, so 10 means 0.10.
        /// </summary>
        private decimal _percentageToCharge = 10;

        public GetStudentsToChargeTask(CourseMaterialsModel context, CourseMaterialsPortalBusiness business, IAccountingService accountingService, IRegistrationService registrationService, decimal subsidizedCutOffRate)
        {
            _subsidizedCutOffRate = subsidizedCutOffRate;
            _registrationService = registrationService;
            _accountingService = accountingService;
            _context = context;
            _business = business;
        }

        public async Task<GetStudentsToChargeResponse> RunAsync(GetStudentsToChargeRequest request)
        {
            var chargeList = GetStudentsFromSubsidizedTable(request.Semester.TermToUse);

            // Started here but awaited later, so the registration lookup overlaps with the
            // tuition-rate lookup.
            var classTask = GetPersonAcademicSummaryForTerm(chargeList.Select(x => x.Inumber).ToList(), request.Semester.TermToUse);

            await PopulateStudentTuitionRatesAsync(chargeList, request.Semester.TermToUse);

            var personsWhoHaveClasses = await classTask;

            PopulateCreditHoursForSemester(chargeList, personsWhoHaveClasses, request.Blocks);

            chargeList = chargeList.Where(x => x.TotalCredits > 0).ToList();

            foreach (var charge in chargeList)
            {
                // Example: 12 credits × 250 per credit × 0.10 gives 300. A student with no
                // matching bill type has a rate of 0, gets an amount of 0, and lands in Invalid.
                charge.AmountToCharge = charge.TotalCredits * charge.PerCreditTuitionAmount * (_percentageToCharge / 100);
            }


            // With a cut-off of 300 the limit is 300 × 12 × 0.10 = 360. A charge of 300 is Valid
            // and 420 is Invalid. Because credits are capped at 12, this works out to credits ×
            // rate ≤ 12 × cut-off.
            var studentsToCharge = chargeList.Where(x => x.AmountToCharge > 0 && x.AmountToCharge <= _subsidizedCutOffRate * _creditChargeCap * (_percentageToCharge / 100)).ToList();
            // These are the students with credits whose amount is zero or above the limit.
            var studentsNotToCharge = chargeList.Except(studentsToCharge).ToList();

            return new GetStudentsToChargeResponse()
            {
                Valid = studentsToCharge,
                Invalid = studentsNotToCharge
            };
        }

        /// <summary>
        /// Accounting expects "SS" where the term gives "SU". The year is 2000 plus the term's
        /// first two characters, so a term starting "24" means 2024, and non-digits there make
        /// Convert.ToInt16 throw.
        /// </summary>
        private async Task<List<TuitionRate>> GetTuitionRatesAsync(List<string> billTypes, string term)
        {
            string sessionCode = CourseMaterialsPortalBusiness.GetSessionCodeFromTerm(term);
            if (sessionCode == "SU")
            {
                sessionCode = "SS";
            }
            var year = 2000 + Convert.ToInt16(term.Substring(0, 2));

            var task = new GetTuitionRatesFromAccountingTask(_accountingService);
            var request = new GetTuitionRatesFromAccountingTaskRequest()
            {                
                TuitionRates = billTypes,
                Year = year,
                SessionCode = sessionCode,
            };

            var response = await task.RunAsync(request);

            return response.TuitionRates;
        }

        /// <summary>
        /// Enrolled and withdrawn classes are both requested, so withdrawn credits count too. Rows
        /// are then kept only when their session and year match the term, derived the same way as
        /// in GetTuitionRatesAsync.
        /// </summary>
        private async Task<List<PersonRegistration>> GetPersonAcademicSummaryForTerm(List<string> inumbers, string term)
        {
            var year = 2000 + Convert.ToInt16(term.Substring(0, 2));
            var session = CourseMaterialsPortalBusiness.GetSessionFromTerm(term);

            var filter = new PersonRegistrationFilter
            {
                IncludeIfClassStatusIsEnrolled = true,
                IncludeIfWithdrawn = true,
                INumbers = inumbers
            };

            var classes = await _registrationService.GetFilteredPersonRegistrationsAsync(filter);
            return classes.Where(x => x.PersonClass.AcademicSession.Session == session && x.PersonClass.AcademicSession.Year == year).ToList();
        }

        /// <summary>
        /// One accounting call covers every distinct bill type. A matched rate must have
        /// PerCreditAmount set or .Value throws, and an unmatched bill type gets a rate of 0.
        /// </summary>
        private async Task PopulateStudentTuitionRatesAsync(List<StudentToCharge> chargeList, string termToUse)
        {
            var tuitionRates = await GetTuitionRatesAsync(chargeList.Select(x => x.BillType).Distinct().ToList(), termToUse);
            foreach (var charge in chargeList)
            {
                var rate = tuitionRates.FirstOrDefault(x => x.BillType == charge.BillType);
                if (rate != null)
                {
                    charge.PerCreditTuitionAmount = rate.PerCreditAmount.Value;
                }
                else
                {
                    charge.PerCreditTuitionAmount = 0;
                }
            }
        }

        /// <summary>
        /// An empty term returns an empty list, and the later steps then run on no students.
        /// </summary>
        private List<StudentToCharge> GetStudentsFromSubsidizedTable(string term)
        {
            var subsidizedStudents = _context.SubsidizedStudents.Where(x => x.Term == term).ToList();

            if (!subsidizedStudents.Any())
            {
                return new List<StudentToCharge>();
            }

            // Sorting by Inumber gives both output lists that order, since the later Where filters
            // keep it.
            subsidizedStudents = subsidizedStudents.OrderBy(x => x.Inumber).ToList();

            // Each address is EmailAddress with the domain appended, and Crf is the term followed
            // by a period.
            var chargeList = subsidizedStudents.Select(x => new StudentToCharge()
            {
                Inumber = x.Inumber,
                Name = x.Name,
                BillType = x.BillType,
                Email = x.EmailAddress + "@university.example",
                Crf = term + ".",
            }).ToList();

            return chargeList;
        }

        /// <summary>
        /// Blocks map to sub-sessions, with FullBlock standing for classes whose SubSession is
        /// None. Example: with FirstBlock and FullBlock, a student taking 3 first-block, 4
        /// full-term and 3 second-block credits totals 7.
        /// </summary>
        private void PopulateCreditHoursForSemester(List<StudentToCharge> studentList, List<PersonRegistration> classes, Block[] blocks)
        {
            var sessionList = new List<SubSession>();
            if (blocks.Contains(Block.FirstBlock))
            {
                sessionList.Add(SubSession.FirstBlock);
            }
            if (blocks.Contains(Block.SecondBlock))
            {
                sessionList.Add(SubSession.SecondBlock);
            }
            if (blocks.Contains(Block.FullBlock))
            {
                sessionList.Add(SubSession.None);
            }

            foreach (var charge in studentList)
            {
                charge.TotalCredits = Convert.ToInt16(classes.Where(x => x.PersonClass.INumber == charge.Inumber && sessionList.Contains(x.PersonClass.ClassSection.SubSession)).Sum(x => x.PersonClass.Credit));
                // Capped at _creditChargeCap, so 15 enrolled credits are billed as 12.
                if (charge.TotalCredits > _creditChargeCap)
                {
                    charge.TotalCredits = _creditChargeCap;
                }
            }
        }
    }
}
