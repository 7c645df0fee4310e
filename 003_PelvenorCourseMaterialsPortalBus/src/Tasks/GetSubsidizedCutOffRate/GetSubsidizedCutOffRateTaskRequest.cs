/*
 * Empty request; the cut-off rate task takes no input.
 */
namespace Pelvenor.CourseMaterialsPortal.Business.Tasks.GetSubsidizedCutOffRate
{
    public class GetSubsidizedCutOffRateTaskRequest
    {
    }
}
