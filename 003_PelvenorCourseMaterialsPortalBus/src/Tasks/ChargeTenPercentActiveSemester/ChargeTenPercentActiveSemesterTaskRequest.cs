/*
 * Carries no data, because the task works out the semester and blocks itself.
 */
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.Services.Adoption;

namespace Pelvenor.CourseMaterialsPortal.Business.Tasks.ChargeTenPercentActiveSemester
{
    public class ChargeTenPercentActiveSemesterTaskRequest
    {        
    }
}
