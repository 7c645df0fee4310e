/*
 * Carries the semester, and the blocks within it, that ChargeTenPercentTask hands straight to the
 * charge service.
 */
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.Services.Adoption;

namespace Pelvenor.CourseMaterialsPortal.Business.Tasks.ChargeTenPercent
{
    public class ChargeTenPercentTaskRequest
    {
        public Semester Semester { get; set; }
        public Block[] Blocks { get; set; }
    }
}
