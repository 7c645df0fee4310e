/*
 * Finds enrolled students whose bill type has a per-credit tuition rate at or below a cutoff,
 * stores them per term, and publishes each new record to a message exchange. Handle loads the
 * cutoff, gathers the terms, then walks each term's enrolled students in turn.
 * IsSubsidizedRateAsync classifies bill types and caches the results in the handler's lists, and
 * every later term in the same run reuses that cache. Students already stored for a term only have
 * their bill type updated, while new qualifying students are saved and then published. The cutoff
 * must be loaded before any classification, because the comparison reads it.
 */
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Services;
using Pelvenor.CourseMaterialsPortal.Business.Services.Adoption;
using CSharpFunctionalExtensions;
using MediatR;
using System;
using System.Collections.Generic;
using Pelvenor.CourseMaterialsPortal.Business.RegistrationService;
using System.Linq;
using System.Threading;
using System.Threading.Tasks;
using Newtonsoft.Json;
using Pelvenor.CourseMaterialsPortal.Business.PersonService;

namespace Pelvenor.CourseMaterialsPortal.Business.Interactors.SyncSubsidizedStudentsFromCampus
{
    public class SyncSubsidizedStudentsFromCampusRequest : IRequest<Result<SyncSubsidizedStudentsFromCampusResponse>>
    {
        public SyncSubsidizedStudentsFromCampusRequest()
        {

        }



        public class SyncSubsidizedStudentsFromCampusHandler
            : IRequestHandler<SyncSubsidizedStudentsFromCampusRequest, Result<SyncSubsidizedStudentsFromCampusResponse>>
        {
            public IInternationalService _internationalService { get; }
            private readonly CourseMaterialsPortalBusiness _business;
            private readonly IAdoptionService _adoptionService;
            private readonly RegistrationService.RegistrationServiceClient _registrationClient;
            private readonly PersonServiceBusiness _personServiceBusiness;
            private readonly CourseMaterialsContext _context;
            private readonly RabbitMqPublisher _rabbitPublisher;
            private readonly PersonService.PersonServiceClient _personClient;
            private readonly AccountingService.AccountingServiceClient _accountingService;
            private readonly Services.TermService _termService;

            /// <summary>
            /// Set at the start of Handle and read by every rate comparison in
            /// IsSubsidizedRateAsync.
            /// </summary>
            private decimal SubsidizedCutoffRate { get; set; }
            /// <summary>
            /// Rates that passed the cutoff. A new record takes its per-credit amount from the
            /// entry matching its bill type, or 0 when none matches.
            /// </summary>
            private List<AccountingService.TuitionRate> SubsidizedTuitionRates { get; set; } = new();
            private List<string> SubsidizedBillTypes { get; set; } = new();
            /// <summary>
            /// Trimmed bill types already looked up, whether subsidized or not. A listed type is
            /// not fetched again, and none of these lists is keyed by session, so the first
            /// session's answer holds for later terms.
            /// </summary>
            private List<string> AllBillTypes { get; set; } = new();

            private const string RABBIT_SERVER = "rabbit-server.example";
            private const string EXCHANGE = "International";
            private const string VHOST = "CourseMaterial";
            private const string ROUTING_KEY = "subsidized.student.added";
            private const string NAME = "CourseMaterials";
            private const string PASSWORD = "<PASSWORD>";

            /// <summary>
            /// Parsed in place of the stored property when the property or its value comes back
            /// null.
            /// </summary>
            private const string _backupSubsidizedCutoffRate = "46";

            public SyncSubsidizedStudentsFromCampusHandler(
                CourseMaterialsPortalBusiness business,
                IInternationalService internationalService,
                IAdoptionService adoptionService,
                RegistrationService.RegistrationServiceClient registrationClient,
                PersonServiceBusiness personServiceBusiness,
                CourseMaterialsContext context,
                RabbitMqPublisher rabbitPublisher,
                PersonService.PersonServiceClient personClient,
                AccountingService.AccountingServiceClient accountingService,
                Services.TermService termService)
            {
                _business = business;
                _internationalService = internationalService;
                _adoptionService = adoptionService;
                _registrationClient = registrationClient;
                _personServiceBusiness = personServiceBusiness;
                _context = context;
                _rabbitPublisher = rabbitPublisher;
                _personClient = personClient;
                _accountingService = accountingService;
                _termService = termService;
            }
            public async Task<Result<SyncSubsidizedStudentsFromCampusResponse>> Handle(SyncSubsidizedStudentsFromCampusRequest request, CancellationToken cancellationToken)
            {
                // Loaded before any term is processed, since classification compares rates against
                // it.
                SubsidizedCutoffRate = await GetSubsidizedCutoffRate();

                var termsResult = await GetTermsToProcess();

                if (termsResult.IsFailure) return Result.Failure<SyncSubsidizedStudentsFromCampusResponse>(termsResult.Error);

                PersonService.AcademicSession session = null;

                foreach (string term in termsResult.Value)
                {
                    // The session is resolved fresh for each term and passed down to the
                    // enrollment lookup and the rate lookups.
                    session = _business.GetSessionFromTerm(term, _registrationClient);
                    await ProcessEnrollmentsForSessionAsync(term, session);
                }

                return Result.Success(new SyncSubsidizedStudentsFromCampusResponse());
            }

            public async Task<decimal> GetSubsidizedCutoffRate()
            {
                // decimal.Parse uses the current culture and throws if the stored text is not a
                // number.
                return decimal.Parse((await _internationalService.GetSubsidizedRatePropertyAsync())?.Value ?? _backupSubsidizedCutoffRate);
            }

            /// <summary>
            /// Gets the active semester and the open semesters
            /// </summary>
            public async Task<Result<List<string>>> GetTermsToProcess()
            {
                List<string> termList = new();

                // Result.Try turns an exception from the config fetch into a failure. The active
                // term is added first, then the open terms, and duplicates are removed. Finally
                // runs on either outcome and returns success with the list built so far, which is
                // empty if the fetch threw.
                return await (Result.Try(async () => await _adoptionService.GetSemesterConfigsAsync())
                    .TapIf(x => x.ActiveSemester != null, x => termList.Add(x.ActiveSemester.TermToUse))
                    .Tap(x => termList.AddRange(x.OpenList.Select(y => y.TermToUse)))
                    .Tap(x => termList = termList.Distinct().ToList())
                    .Finally(x => Result.Success(termList)));
            }

            public async Task ProcessEnrollmentsForSessionAsync(string term, PersonService.AcademicSession session)
            {
                Log("Looking up enrolled students for [" + term + "] ...");
                // Started without awaiting, so the remote call runs while the existing records for
                // the term load from the database.
                var currentEnrolledStudentsTask = _registrationClient.GetEnrolledPersonsAsync(session);

                // Loaded once per term. Students added later in this loop are not added to it.
                List<string> existingSubsidizedStudentList = _context.SubsidizedStudents.Where(x => x.Term == term).Select(m => m.Inumber).ToList();

                Log("Loaded enrolled students, getting academic summaries...");
                var allStudents = await _personServiceBusiness.GetPersonsWithAcademicSummaryAsync(await currentEnrolledStudentsTask);

                foreach (var student in allStudents)
                {
                    // Students with no academic summary, or with a blank bill type after trimming,
                    // are skipped.
                    var billType = student.AcademicSummary?.BillingType.Trim();

                    if (string.IsNullOrEmpty(billType)) continue;

                    if (existingSubsidizedStudentList.Contains(student.Person.INumber))
                    {
                        // A stored student is only re-checked for a bill type change and is never
                        // published again.
                        await SynchronizeExistingStudentsAsync(billType, 
                            student, 
                            _context.SubsidizedStudents.FirstOrDefault(x => x.Term == term && x.Inumber == student.Person.INumber), 
                            session,
                            term);
                    }
                    else if (await IsSubsidizedRateAsync(billType, session))
                    {
                        // The display name is the preferred name plus the surname when a preferred
                        // name exists. For example, preferred "Sam" and surname "Lee" give "Sam
                        // Lee"; otherwise RestOfName is used as it is.
                        var subsidizedStudent = new SubsidizedStudent(
                            term,
                            student.Person.INumber,
                            billType,
                            SubsidizedTuitionRates.FirstOrDefault(x => x.BillType == billType)?.PerCreditAmount ?? 0,
                            string.IsNullOrEmpty(student.Person.PreferredName)
                                ? student.Person?.RestOfName
                                : $"{student.Person?.PreferredName} {student?.Person?.Surname}",
                            student.Person.Email
                        );

                        // The save runs before the publish, so a failed save publishes nothing.
                        // Any exception is logged and the loop continues with the next student.
                        try
                        {
                            _context.SubsidizedStudents.Add(subsidizedStudent);
                            _context.SaveChanges();
                            _rabbitPublisher.Publish(EXCHANGE, ROUTING_KEY, JsonConvert.SerializeObject(subsidizedStudent));
                            Log($"added {student}");
                        }
                        catch (Exception e)
                        {
                            Log(e.Message);
                        }
                    }
                }
                Log("Found all students");
            }

            /// <summary>
            /// Update the bill type change if it's changed
            /// </summary>
            private async Task SynchronizeExistingStudentsAsync(
                string billType,
                Student student,
                SubsidizedStudent subsidizedStudent,
                PersonService.AcademicSession session,
                string term)
            {
                // Stops when no stored record was found or when the bill types match ignoring
                // case. For example, stored "intl" against current "INTL" changes nothing.
                if (!Result.Success(subsidizedStudent)
                    .Ensure(subStudent => subStudent != null, "Student is null")
                    .Ensure(subStudent => subStudent.BillType.ToUpper() != billType.ToUpper(), "BillTypes match, nothing to process").IsSuccess)
                    return;

                // A type that no longer qualifies is stored as "STANDARD". A qualifying type is
                // stored upper-cased, and the per-credit amount is left as it was.
                if (( await IsSubsidizedRateAsync(billType, session) == false))
                {
                    subsidizedStudent.BillType = "STANDARD";
                }
                else
                {
                    // Update the student's bill type
                    subsidizedStudent.BillType = billType.ToUpper();
                }
                // Then make changes to the DB
                _context.SaveChanges();
            }



            /// <summary>
            /// Looks up an unseen bill type once, records it, and marks it subsidized when the
            /// cutoff is at least its per-credit amount. For example, with a cutoff of 50, a rate
            /// of 48.50 qualifies and a rate of 52 does not. A rate with a null per-credit amount
            /// never qualifies.
            /// </summary>
            public async Task<bool> IsSubsidizedRateAsync(string billType, PersonService.AcademicSession session)
            {
                // If we haven't already determined the bill type is a subsidized one
                if (!AllBillTypes.Contains(billType))
                {
                    Log("Looking up rate: " + billType);
                    // A null result returns false without being cached, so the same bill type is
                    // looked up again the next time it appears.
                    var tuitionRate = await _accountingService.GetTuitionRateAsync(billType, false, session.SessionCode, session.Year);

                    if (tuitionRate == null)
                    {
                        Log("Failed to find tuition for: " + billType);
                        return false;
                    }

                    // The cache key is the bill type returned by the accounting service, trimmed.
                    // The membership checks compare against the caller's string.
                    AllBillTypes.Add(tuitionRate.BillType.Trim());
                    if (tuitionRate.PerCreditAmount != null)
                    {
                        if (SubsidizedCutoffRate >= (decimal)tuitionRate.PerCreditAmount)
                        {
                            Log("Found subsidized rate");
                            SubsidizedTuitionRates.Add(tuitionRate);
                            SubsidizedBillTypes.Add(tuitionRate.BillType.Trim());
                        }
                    }

                }

                if (!SubsidizedBillTypes.Contains(billType))
                {
                    return false;
                }

                // Bill types listed here return false even when their rate is under the cutoff.
                var omittedBillTypes = new List<string>
                {
                    "ONLNHIGH",
                };

                if (omittedBillTypes.Contains(billType))
                {
                    return false;
                }

                return true;

            }

            /// <summary>
            /// Writes at information level through Serilog's static logger.
            /// </summary>
            public void Log(string message)
            {
                Serilog.Log.Information(message);
            }

            public void ExportInternationalStudentsToReservations()
            {
            }
        }
    }
}
