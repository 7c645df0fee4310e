/*
 * Carries the cut-off rate that the task worked out.
 */
namespace Pelvenor.CourseMaterialsPortal.Business.Tasks.GetSubsidizedCutOffRate
{
    public class GetSubsidizedCutOffRateTaskResponse
    {
        public decimal Rate { get; set; }
    }
}
