/*
 * Refit client for the adoption deadlines endpoints: one call fetches every semester's
 * configuration at once, the other a single semester picked by term in the path.
 */
using System.Threading.Tasks;
using Pelvenor.CourseMaterialsPortal.Business.Services.Adoption;
using Refit;

namespace Pelvenor.CourseMaterialsPortal.Business.Services
{
    [Headers("Authorization: Bearer")]
    public interface IAdoptionService
    {
        [Get("/PELVENORStore/Adoptions/v1/Adoption/deadlines/all")]
        Task<SemesterModel> GetSemesterConfigsAsync();

        [Get("/PELVENORStore/Adoptions/v1/Adoption/deadlines/{term}")]
        Task<Semester> GetSemesterAsync(string term);
    }
}
