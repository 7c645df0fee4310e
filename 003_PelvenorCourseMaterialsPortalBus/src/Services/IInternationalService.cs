/*
 * Refit client that reads named properties from the international materials service.
 */
using System.Threading.Tasks;
using Pelvenor.CourseMaterialsPortal.Business.Services.InternationalService;
using Refit;

namespace Pelvenor.CourseMaterialsPortal.Business.Services
{
    [Headers("Authorization: Bearer")]
    public interface IInternationalService
    {
        [Get("/international/materials/v1/properties/name/{name}")]
        Task<PropertiesModel> GetPropertyForNameAsync(string name);

        /// <summary>
        /// Same endpoint as GetPropertyForNameAsync, with the name fixed to SUBSIDIZED_RATE in the
        /// path.
        /// </summary>
        [Get("/international/materials/v1/properties/name/SUBSIDIZED_RATE")]
        Task<PropertiesModel> GetSubsidizedRatePropertyAsync();
    }
}
