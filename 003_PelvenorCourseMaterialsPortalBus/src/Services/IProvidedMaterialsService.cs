/*
 * Refit client for provided materials, fetched either for one student in a term, limited to the
 * Active state, or for all students in a term, both as one record type.
 */
using System.Threading.Tasks;
using Pelvenor.CourseMaterialsPortal.Business.Services.ProvidedMaterials;
using Refit;

namespace Pelvenor.CourseMaterialsPortal.Business.Services
{
    [Headers("Authorization: Bearer")]
    public interface IProvidedMaterialsService
    {
        [Get("/byuistore/providedmaterials/v1/Student/{inumber}/{term}?state=Active")]
        Task<ProvidedMaterialsModelRecord> GetProvidedMaterialsAsync(string inumber, string term);

        [Get("/byuistore/providedmaterials/v1/Students/term/{term}")]
        Task<ProvidedMaterialsModelRecord> GetProvidedMaterialsAsync(string term);
    }
}
