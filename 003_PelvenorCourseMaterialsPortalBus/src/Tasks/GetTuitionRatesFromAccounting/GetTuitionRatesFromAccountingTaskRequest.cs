/*
 * Input for the tuition rate task: the rate codes to look up, plus the session code and year.
 */
using System.Collections.Generic;

namespace Pelvenor.CourseMaterialsPortal.Business.Tasks.GetTuitionRatesFromAccounting
{
    public class GetTuitionRatesFromAccountingTaskRequest
    {
        public IEnumerable<string> TuitionRates { get; set; }
        public string SessionCode { get; set; }
        public int Year { get; set; }
    }
}
