/*
 * Works out the subsidized cut-off rate from a property read through IInternationalService. A
 * fixed fallback is used when the property has no value.
 */
using Pelvenor.CourseMaterialsPortal.Business.Services;
using System.Threading.Tasks;

namespace Pelvenor.CourseMaterialsPortal.Business.Tasks.GetSubsidizedCutOffRate
{
    public class GetSubsidizedCutOffRateTask
        : ITaskAsync<GetSubsidizedCutOffRateTaskRequest, GetSubsidizedCutOffRateTaskResponse>
    {
        private IInternationalService _internationalService;
        /// <summary>
        /// Used only when the property value is null.
        /// </summary>
        private decimal _backupSubsidizedCutoffRate = 46.0M;
        public GetSubsidizedCutOffRateTask(IInternationalService internationalService)
        {
            _internationalService = internationalService;
        }

        public async Task<GetSubsidizedCutOffRateTaskResponse> RunAsync(GetSubsidizedCutOffRateTaskRequest request)
        {
            var propertyValue = (await _internationalService.GetSubsidizedRatePropertyAsync()).Value;
            decimal propertyNumberValue = 0;
            if (propertyValue != null)
            {
                // An unparsable value leaves 0. For example, "52.5" gives 52.5, "abc" gives 0 and
                // null gives 46.0. Parsing follows the current culture.
                decimal.TryParse(propertyValue, out propertyNumberValue);
            }
            else
            {
                propertyNumberValue = _backupSubsidizedCutoffRate;
            }

            var response = new GetSubsidizedCutOffRateTaskResponse
            {
                Rate = propertyNumberValue,
            };
            return response;
        }
    }
}
