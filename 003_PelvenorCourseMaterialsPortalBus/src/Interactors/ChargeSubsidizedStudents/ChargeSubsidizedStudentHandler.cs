/*
 * Runs the subsidized-student charge for one term. It selects the active, uncharged enrollments
 * with credits in the work item's term and blocks. It prices each one at ten percent of the
 * per-credit tuition rate for its bill type, then sends each bill type's priced enrollments as a
 * ChargeStudentsRequest through MediatR. On a successful response it stamps the charged
 * enrollments, saves the context, and publishes one charge-completed event per student.
 */
using System;
using System.Collections.Generic;
using System.Data.Entity;
using System.Linq;
using System.Threading;
using System.Threading.Tasks;
using AutoMapper;
using Pelvenor.CourseMaterialsPortal.Business.AccountingService;
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Events;
using Pelvenor.CourseMaterialsPortal.Business.Interactors.ChargeStudents;
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.Services;
using CSharpFunctionalExtensions;
using MediatR;
using Serilog;

namespace Pelvenor.CourseMaterialsPortal.Business.Interactors.ChargeSubsidizedStudents
{
  public class ChargeSubsidizedStudentHandler : IRequestHandler<ChargeSubsidizedStudentsRequest, Result<ChargeSubsidizedStudentsResponse>>
  {
    private readonly CourseMaterialsContext _context;
    private readonly AccountingServiceClient _accountingService;
    private readonly IChargeStudentService _chargeStudentService;
    private readonly IMapper _mapper;
    private readonly IMediator _mediator;
    private const decimal PERCENTAGE = 0.10m;

    public ChargeSubsidizedStudentHandler(CourseMaterialsContext context, AccountingServiceClient accountingService,
                                        IChargeStudentService chargeStudentService,
                                        IMapper mapper,
                                        IMediator mediator)
    {
      this._context = context;
      this._accountingService = accountingService;
      this._chargeStudentService = chargeStudentService;
      this._mapper = mapper;
      this._mediator = mediator;
    }

    public async Task<Result<ChargeSubsidizedStudentsResponse>> Handle(ChargeSubsidizedStudentsRequest request, CancellationToken cancellationToken)
    {
      Log.Information("Starting Charges {IsHeader}", true);
      // The fee gets a zero tax with code A before any group is charged. ChargeStudentsHandler
      // later overwrites its amount for each student.
      var chargeFee = await _chargeStudentService.GetTenPercentFeeAsync();
      chargeFee.Tax = new UniverseLib.Model.Core.Transactions.Tax()
      {
        TaxableAmount = 0,
        TaxAmount = 0,
        TaxCode = "A",
        TaxRate = 0,
      };
      // grab all the subsidized students who need to be charged
      List<Enrollment> enrollmentList = _context.Enrollments
      .Include(s => s.SubsidizedStudent)
      .Where(x => x.Crf.StartsWith(request.WorkItem.Term))
      .Where(x => x.Status == (int)EnrollmentStatus.Active && x.NumberOfCredits > 0) // Can't charge dropped courses
      .Where(x => String.IsNullOrEmpty(x.PosVstId)) // don't recharge already charged students
      .Where(x => request.WorkItem.Blocks.Contains(x.Block)) // only blocks from selected term
      .ToList();

      // Each bill type is priced with its own tuition rate. If the rate lookup fails, that group
      // is skipped and nothing is logged here.
      var courseMaterialGroup = enrollmentList.GroupBy(y => y.BillType, (k, v) => new { BillType = k, Items = v.ToList() });
      foreach (var group in courseMaterialGroup)
      {
        var rate = await GetTuitionRateAsync(group.BillType, request.WorkItem.Term);
        if (rate.IsSuccess)
        {
          group.Items.ForEach(x =>
          {
            // Ten percent of credits times the per-credit amount, so 3 credits at 250 give 75. The
            // entities are tracked, so the later SaveChangesAsync stores these totals as well.
            x.Total = Convert.ToDecimal(x.NumberOfCredits * rate.Value.PerCreditAmount * PERCENTAGE);
          });
          var chargeItems = group.Items.Where(x => ValidateChargeAmount(x));
          // Only the new charges need to be charged
          var chargeStudentRequest = new ChargeStudents.ChargeStudentsRequest(_mapper.Map<List<StudentToCharge>>(chargeItems), chargeFee, new ChargeStudentConsolePresenter());
          // Process charges
          try
          {
            var chargeResponse = await _mediator.Send(chargeStudentRequest);
            if (chargeResponse.IsSuccess)
            {
              await ProcessChargeResultsAsync(chargeResponse.Value, enrollmentList);
              await SendChargeCompletedEmails(chargeResponse.Value);
            }
            else
            {
              Log.Error("Charge failed {error}", chargeResponse.Error);
            }
          }
          catch (Exception e)
          {
            Log.Error(e, "Failed to charge students");
          }
        }
      }
      // The response is empty and always a success, whatever happened to the individual groups.
      return Result.Success(new ChargeSubsidizedStudentsResponse());
    }

    private async Task SendChargeCompletedEmails(ChargeStudentsResponse charges)
    {
      // Sends one event per student number, carrying all of that student's successful charges. A
      // failed publish is logged, and the other students still get their events.
      var successfulCharges = charges.ChargeResults.Where(x => x.ChargeCompleted).GroupBy(x => x.Inumber, g => g).ToList();
      foreach (var s in successfulCharges)
      {
        try
        {
          await _mediator.Publish(new ChargeCompletedEvent(s.ToList()));
        }
        catch (Exception e)
        {
          Log.Error(e, "Failed to send charge completed emails");
        }
      }
    }

    private async Task ProcessChargeResultsAsync(ChargeStudentsResponse data, List<Enrollment> enrollmentList)
    {
      var successfulCharges = data.ChargeResults.Where(x => x.ChargeCompleted).ToList();
      foreach (var chargedStudent in successfulCharges)
      {
        // Matches each charged row to its active enrollment by student number and CRF, searching
        // the whole enrollment list. A row with no match is logged and skipped.
        var enrollment = enrollmentList.Find(x => x.SubsidizedStudent.Inumber == chargedStudent.Inumber && x.Crf == chargedStudent.Crf && x.Status == (int)EnrollmentStatus.Active);
        if (enrollment == null)
        {
          Log.Error("Could not find enrollments for {enrollment}", enrollment);
          continue;
        }
        enrollment.EnrollmentChargedSuccessfully(chargedStudent.UniverseChargeId, chargedStudent.AmountToCharge, DateTime.Now);
      }

      // One save covers every enrollment stamped in this call.
      await _context.SaveChangesAsync();
    }

    /// <summary>
    /// Performs final check before charge.
    /// </summary>
    /// <param name="enrollment"></param>
    /// <returns></returns>
    private bool ValidateChargeAmount(Enrollment enrollment)
    {
      if (enrollment.Total <= 0m)
      {
        return false;
      }
      return true;
    }

    private async Task<Result<TuitionRate>> GetTuitionRateAsync(string billType, string term)
    {
      string sessionCode = CourseMaterialsPortalBusiness.GetSessionCodeFromTerm(term);
      // A session code of SU is looked up as SS.
      if (sessionCode == "SU")
      {
        sessionCode = "SS";
      }

      // The year is 2000 plus the term's first two characters, so a term starting with 21 gives
      // 2021. This parse runs outside Result.Try, so a non-numeric prefix throws instead of
      // returning a failed result.
      var year = 2000 + Convert.ToInt16(term.Substring(0, 2));
      // Result.Try turns an exception from the accounting service into a failed result that
      // carries its message.
      return await Result.Try(() => _accountingService
              .GetTuitionRateAsync(billType, true, sessionCode, year), ex => ex.Message);
    }
  }
}
