/*
 * Defines a MediatR request that charges a list of students one fee, along with its handler. The
 * constructor rejects a null fee, a null or empty list, and a null presenter. The handler walks
 * the students in order and skips any with an amount of zero or less. For each remaining student
 * it builds a transaction from the shared fee and posts it to the Universe client. It then records
 * the outcome on the student and adds up the successful amounts. A failure on one student is
 * recorded on that student and does not stop the rest.
 */
using CSharpFunctionalExtensions;
using MediatR;
using System.Collections.Generic;
using System.Linq;
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.Factories;
using Newtonsoft.Json;
using UniverseLib.Service;
using System.Threading;
using System.Threading.Tasks;
using Pelvenor.UniverseLib.Model.Core.Transactions;

namespace Pelvenor.CourseMaterialsPortal.Business.Interactors.ChargeStudents
{
  public class ChargeStudentsRequest : IRequest<Result<ChargeStudentsResponse>>
  {
    public List<StudentToCharge> StudentsToCharge { get; set; }

    public Fee CourseMaterialFee { get; set; }

    public IChargeStudentPresenter ChargeStudentPresenter { get; }

    public ChargeStudentsRequest(List<StudentToCharge> chargeList, Fee fee, IChargeStudentPresenter chargeStudentPresenter)
    {
      if (fee == null)
      {
        throw new System.ArgumentNullException("CourseMaterialFee can not be null");
      }

      if (chargeList == null || !chargeList.Any())
      {
        throw new System.ArgumentOutOfRangeException("List of students must not be empty");
      }

      this.CourseMaterialFee = fee;
      this.ChargeStudentPresenter = chargeStudentPresenter ?? throw new System.ArgumentNullException("chargeStudentPresenter must not be null");
      StudentsToCharge = chargeList;
    }


    public class ChargeStudentsHandler : IRequestHandler<ChargeStudentsRequest, Result<ChargeStudentsResponse>>
    {

      private IUniverseServiceClient _universeClient;
      /// <summary>
      /// Running counters for one Handle call. They live on the handler, so Handle resets them at
      /// the start of each run.
      /// </summary>
      private int _invalidChargeAmountCount;
      private decimal _totalChargeAmount;

      public ChargeStudentsHandler(IUniverseServiceClient universeClient)
      {
        _universeClient = universeClient;
      }

      public async Task<Result<ChargeStudentsResponse>> Handle(ChargeStudentsRequest request, CancellationToken cancellationToken)
      {
        _invalidChargeAmountCount = 0;
        _totalChargeAmount = 0;
        List<StudentToCharge> studentsNeedingChargeList = request.StudentsToCharge;
        request.ChargeStudentPresenter.AnnounceMessage("Found " + studentsNeedingChargeList.Count + " subsidized students to charge");
        var fee = request.CourseMaterialFee;

        foreach (StudentToCharge student in studentsNeedingChargeList)
        {
          try
          {
            if(!ValidateChargeAmount(student, request.ChargeStudentPresenter))
            {
              Serilog.Log.Error("Student failed to validate charge amount {student}", student);
              continue;
            }
            
            // The same Fee object is reused for every student, so its amount is overwritten here.
            // The transaction request must be built from it straight after.
            fee.Amount = (double) student.AmountToCharge;
            CreateTransactionRequest transactionRequest = CreateTransactionRequestFactory.Create(student.Inumber, student.Name, fee, student.Crf);
            request.ChargeStudentPresenter.AnnounceMessage($"Charging {student.Inumber} {student.Name}\t\t{student.AmountToCharge} credits:{student.TotalCredits} bill:{student.BillType} percredit:{student.PerCreditTuitionAmount}");

            CreateTransactionResponse transactionResponse = await _universeClient.CreateTransactionAsync(transactionRequest);
            ProcessResults(student, transactionResponse, request.ChargeStudentPresenter);
          }
          catch (System.Exception e)
          {
            // An exception for this student, from the factory or from the Universe call, marks
            // only this student as failed, and the loop moves on.
            student.FailedCharge(e.Message);
            Serilog.Log.Error("Student failed to charge {student}", student);
          }
        }
        request.ChargeStudentPresenter.AnnounceMessage("Total Charge: " + _totalChargeAmount);

        // The result is always a success. CountFailedCharges counts every student whose
        // ChargeCompleted is false, including those skipped for an invalid amount. For example,
        // amounts 10, 0 and 5, where 10 is charged and 5 is rejected, give 1 good, 2 failed, a sum
        // of 10 and 1 invalid.
        var response = Result.Success<ChargeStudentsResponse>(new ChargeStudentsResponse()
        {
          ChargeResults = request.StudentsToCharge,
          CountGoodCharges = request.StudentsToCharge.Count(x => x.ChargeCompleted),
          CountFailedCharges = request.StudentsToCharge.Count(x => !x.ChargeCompleted),
          SumCharges = _totalChargeAmount,
          CountInvalidChargeAmount = _invalidChargeAmountCount
        });

        return response;
      }

      private void ProcessResults(StudentToCharge student, CreateTransactionResponse results, IChargeStudentPresenter presenter)
      {
        /***************************************
         * Update Student Charge object
         * *************************************/
        student.UpdateCharge(results.GoodCharge, results.PointOfSaleService.VstId);
        if (!results.GoodCharge)
        {
          /********************
           * Failed Charge
           * *******************/
          presenter.AnnounceMessage("*********** CHARGE FAILED: " + student.Inumber);
          Serilog.Log.Error("Charge failed for student {student}", student);
        }
        else
        {
          /*********************
           * Good Charge
           * ********************/
          presenter.AnnounceMessage("Charged " + student.AmountToCharge + " to " + student.Inumber + " Id: " +
        results.PointOfSaleService.VstId);
        }
        // Only a good charge adds to the run total, which feeds the Total Charge message and
        // SumCharges.
        _totalChargeAmount += results.GoodCharge ? student.AmountToCharge : 0;

      }

      /// <summary>
      /// Checks charge amount, if ammount is zero it does not add the charge to be charged to the
      /// student and returns false
      /// </summary>
      /// <param name="student"></param>
      /// <returns></returns>
      private bool ValidateChargeAmount(StudentToCharge student, IChargeStudentPresenter presenter)
      {
        // An amount of zero or less is counted as invalid and the student is marked not completed,
        // so Handle skips the Universe call for that student.
        if (student.AmountToCharge <= 0)
        {
          presenter.AnnounceMessage("Invalid charge amount, skipping: " + student.Inumber);
          Serilog.Log.Error("Invalid Charge Amount, skipping ", student);
          _invalidChargeAmountCount++;
          student.ChargeCompleted = false;
          return false;
        }
        return true;
      }
    }
  }
}
