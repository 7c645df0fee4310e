/*
 * A precomputed StudentResponse skips the student lookup; Semester is always needed for the term
 * name, and Blocks only when the lookup runs.
 */
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.Services.Adoption;
using Pelvenor.CourseMaterialsPortal.Business.Tasks.GetStudentsToCharge;

namespace Pelvenor.CourseMaterialsPortal.Business.Tasks.EmailChargedStudentsForSemester
{
    public class EmailChargedStudentsForSemesterTaskRequest
    {
        public Semester Semester { get; set; }
        public Block[] Blocks { get; set; }
        public GetStudentsToChargeResponse StudentResponse { get; set; }
    }
}
