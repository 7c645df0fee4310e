/*
 * Refunds dropped enrollments for a work item's term that have a point-of-sale transaction id but
 * no return date yet. The handler loads those enrollments and asks the refund client to return
 * each transaction. It stamps a return date on the ones that succeeded, saves, then publishes one
 * completion event per student. Enrollments whose return failed or threw are reported in the
 * response and are not retried here. RefundResult carries the split between the two outcomes from
 * the refund loop back to the handler.
 */
using System;
using System.Collections.Generic;
using System.Data.Entity;
using System.Linq;
using System.Threading;
using System.Threading.Tasks;
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Events;
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.Services;
using Pelvenor.CourseMaterialsPortal.Business.Services.Models;
using CSharpFunctionalExtensions;
using MediatR;
using Serilog;

namespace Pelvenor.CourseMaterialsPortal.Business.Interactors.RefundSubsidizedStudents;

/// <summary>
/// WorkItem must be set before Handle runs, because the enrollment query reads its Term.
/// </summary>
public class RefundSubsidizedStudentsRequest : IRequest<Result<RefundSubsidizedStudentsResponse>>
{
    public WorkItem WorkItem { get; set; } = null!;

    public class RefundSubsidizedStudentsHandler(CourseMaterialsContext model, IUniverseRefundClient universeApi, IMediator mediator) : IRequestHandler<RefundSubsidizedStudentsRequest, Result<RefundSubsidizedStudentsResponse>>
    {
        private readonly CourseMaterialsContext _model = model;
        private readonly IUniverseRefundClient _refundApi = universeApi;
        private readonly IMediator _mediator = mediator;

        public async Task<Result<RefundSubsidizedStudentsResponse>> Handle(RefundSubsidizedStudentsRequest request, CancellationToken cancellationToken)
        {
            RefundSubsidizedStudentsResponse response = new();
            try
            {
                // Selects enrollments that are dropped, have no return date, have a non-empty
                // PosVstId and whose Crf begins with the term. The DateReturned filter keeps an
                // enrollment stamped by an earlier run from being refunded again.
                List<Enrollment> enrollmentList = _model.Enrollments.Include(x => x.SubsidizedStudent)
                    .Where(x => x.Crf.StartsWith(request.WorkItem.Term) && x.Status == (int)EnrollmentModel.EEnrollmentStatus.Dropped && x.DateReturned == null && !string.IsNullOrEmpty(x.PosVstId)).ToList();
                // With no candidates the refund client is never called, and the response reports a
                // Count of 0 with a message.
                if (enrollmentList.Count == 0)
                {
                    response.Message = "Nothing to process.";
                    Log.Information("No refunds found to be processed");
                    return Result.Success(response);
                }

                Result<RefundResult> results = await RefundEnrollmentsAsync(enrollmentList);
                if (results.IsSuccess)
                {
                    if (results.Value.Successful != null && results.Value.Successful.Any())
                    {
                        // The refund result lists only requests, so each enrollment is matched
                        // back to its succeeded request by PosVstId.
                        var joinedList = enrollmentList.Join(results.Value.Successful,
                            enrollment => enrollment.PosVstId,
                            refund => refund.TransactionId,
                            (enrollment, refund) => new { Enrollment = enrollment, Refund = refund }).ToList();
                        foreach (var joined in joinedList)
                        {
                            joined.Enrollment.DateReturned = DateTime.Now;
                            response.RefundedPosVstIds.Add(joined.Enrollment.PosVstId);
                        }
                        response.Count = joinedList.Count();

                        // Return dates are persisted before any completion event is published.
                        await _model.SaveChangesAsync();
                        if (joinedList.Any())
                        {
                            List <Enrollment> refundedEnrollments = joinedList.Select(x => x.Enrollment).ToList();
                            await SendCompletedRefundEvents(refundedEnrollments);
                        }
                    }

                    if (results.Value.Failed != null && results.Value.Failed.Any())
                    {
                        var joinedList = enrollmentList.Join(results.Value.Failed,
                            enrollment => enrollment.PosVstId,
                            refund => refund.TransactionId,
                            (enrollment, refund) => new { Enrollment = enrollment, Refund = refund }).ToList();
                        // Failed enrollments keep a null DateReturned, so a later run selects them
                        // again.
                        response.FailedEnrollments = joinedList.Select(x => x.Enrollment).ToList();
                    }

                    return Result.Success(response);
                }
            }
            catch (Exception e)
            {
                Log.Error(e, "Failed to refund students");
                return Result.Failure<RefundSubsidizedStudentsResponse>(e.Message);
            }

            return Result.Success(response);
        }

        private async Task SendCompletedRefundEvents(List<Enrollment> enrollmentsRefunded)
        {
            // Groups by StudentId so a student who dropped several courses gets one event covering
            // all of them. For example, three refunds for two students publish two events.
            var enrollmentsByStudent = enrollmentsRefunded.GroupBy(x => x.StudentId, (k, g) => g.ToList()).ToList();
            foreach (var enrollments in enrollmentsByStudent)
            {
                try
                {
                    await _mediator.Publish(new RefundCompletedEvent(enrollments));
                }
                catch (Exception e)
                {
                    // A publish failure is only logged, so other students still get their events
                    // and the handler still reports success.
                    Log.Error(e, "Failed to send completed refund emails to students");
                }
            }
        }

        private async Task<Result<RefundResult>> RefundEnrollmentsAsync(List<Enrollment> enrollmentsToRefund)
        {
            var returnRequests = enrollmentsToRefund.Select(x => new ReturnRequest(x.PosVstId)).ToList();
            var successfulRequests = new List<ReturnRequest>();
            var failedRequests = new List<ReturnRequest>();
            // Requests are sent one at a time. An exception is caught per request and counted as a
            // failure, so the remaining transactions still run and the method returns a success
            // result.
            foreach (var request in returnRequests)
            {
                try
                {
                    Console.WriteLine($"Request Refund for {request.TransactionId}");

                    TransactionReturn returnResponse = await _refundApi.ReturnTransactionAsync(request);

                    if (returnResponse.ReturnSuccess)
                        successfulRequests.Add(request);
                    else
                        failedRequests.Add(request);
                }
                catch(Exception e)
                {
                    Log.Error(e, "Failed to refund enrollments");
                    Console.WriteLine(e.InnerException != null ? e.InnerException.Message : e.Message);
                    failedRequests.Add(request);
                }
            }
            return Result.Success(new RefundResult { Successful = successfulRequests, Failed = failedRequests });
        }
    }

}

/// <summary>
/// RefundEnrollmentsAsync fills both lists, and either one may be empty.
/// </summary>
public class RefundResult
{
    public List<ReturnRequest> Successful { get; set; }
    public List<ReturnRequest> Failed { get; set; }
}
