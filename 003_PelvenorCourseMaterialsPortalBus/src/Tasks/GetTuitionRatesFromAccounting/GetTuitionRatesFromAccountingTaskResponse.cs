/*
 * Output of the tuition rate task: the non-null rates, in request order.
 */
using Pelvenor.CourseMaterialsPortal.Business.AccountingService;
using System.Collections.Generic;

namespace Pelvenor.CourseMaterialsPortal.Business.Tasks.GetTuitionRatesFromAccounting
{
    public class GetTuitionRatesFromAccountingTaskResponse
    {
        public List<TuitionRate> TuitionRates { get; set; }
    }
}
