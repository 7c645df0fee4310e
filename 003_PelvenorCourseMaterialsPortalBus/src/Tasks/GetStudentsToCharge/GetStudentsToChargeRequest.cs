/*
 * MediatR request naming the term whose subsidized students are read and the blocks whose class
 * credits count toward the charge.
 */
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.Services.Adoption;
using MediatR;

namespace Pelvenor.CourseMaterialsPortal.Business.Tasks.GetStudentsToCharge
{
    public class GetStudentsToChargeRequest : IRequest<GetStudentsToChargeResponse>
    {
        public Semester Semester { get; set; }
        public Block[] Blocks { get; set; }
    }
}
