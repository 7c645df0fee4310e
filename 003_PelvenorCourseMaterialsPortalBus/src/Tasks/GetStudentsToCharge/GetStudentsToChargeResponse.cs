/*
 * Students with zero credits are dropped before the split, so they appear in neither list.
 */
using Pelvenor.CourseMaterialsPortal.Business.Model;
using System.Collections.Generic;

namespace Pelvenor.CourseMaterialsPortal.Business.Tasks.GetStudentsToCharge
{
    public class GetStudentsToChargeResponse
    {
        public List<StudentToCharge> Valid { get; set; }
        public IEnumerable<StudentToCharge> Invalid { get; set; }
    }
}
