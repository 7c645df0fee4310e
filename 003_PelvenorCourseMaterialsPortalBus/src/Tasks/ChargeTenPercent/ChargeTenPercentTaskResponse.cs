/*
 * Holds the charge service's result; it is filled only on success and stays null when charging
 * fails.
 */
using Pelvenor.CourseMaterialsPortal.Business.Interactors.ChargeStudents;

namespace Pelvenor.CourseMaterialsPortal.Business.Tasks.ChargeTenPercent
{
    public class ChargeTenPercentTaskResponse
    {
        public ChargeStudentsResponse ChargeResults { get; internal set; }
    }
}
