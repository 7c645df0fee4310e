/*
 * Fetches tuition rates from the accounting service for one session code and year, making one call
 * per requested rate code.
 */
using Pelvenor.CourseMaterialsPortal.Business.AccountingService;
using System.Collections.Generic;
using System.Threading.Tasks;

namespace Pelvenor.CourseMaterialsPortal.Business.Tasks.GetTuitionRatesFromAccounting
{
    public class GetTuitionRatesFromAccountingTask : ITaskAsync<GetTuitionRatesFromAccountingTaskRequest, GetTuitionRatesFromAccountingTaskResponse>
    {
        private IAccountingService _accountingService;
        public GetTuitionRatesFromAccountingTask(IAccountingService accountingService)
        {
            _accountingService = accountingService;
        }

        public async Task<GetTuitionRatesFromAccountingTaskResponse> RunAsync(GetTuitionRatesFromAccountingTaskRequest request)
        {
            var tuitionRates = new List<TuitionRate>();
            // The calls run one after another, and each is awaited before the next starts. Codes
            // with a null result are dropped, so the response can be shorter than the request but
            // keeps the request's order.
            foreach (var tuitionRateCode in request.TuitionRates)
            {
                // The second argument is passed as true for every code.
                var rate = await _accountingService.GetTuitionRateAsync(tuitionRateCode, true, request.SessionCode, request.Year);
                if ((rate != null))
                {
                    tuitionRates.Add(rate);
                }

            }
            var result = new GetTuitionRatesFromAccountingTaskResponse
            {
                TuitionRates = tuitionRates,
            };
            return result;
        }
    }
}
