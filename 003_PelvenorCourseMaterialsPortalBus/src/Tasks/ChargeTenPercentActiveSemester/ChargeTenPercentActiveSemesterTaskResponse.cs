/*
 * Holds the charge service's result, returned inside a successful Result.
 */
using Pelvenor.CourseMaterialsPortal.Business.Interactors.ChargeStudents;

namespace Pelvenor.CourseMaterialsPortal.Business.Tasks.ChargeTenPercentActiveSemester
{
    public class ChargeTenPercentActiveSemesterTaskResponse
    {
        public ChargeStudentsResponse ChargeResults { get; set; }
    }
}
