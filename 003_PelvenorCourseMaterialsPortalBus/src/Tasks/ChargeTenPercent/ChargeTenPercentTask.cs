/*
 * Charges students for a semester and set of blocks chosen by the caller. It passes them, along
 * with the injected services, to the charge-student service's ChargeStudentsAsync and wraps what
 * comes back. The service gets its collaborators as arguments rather than holding its own, so the
 * instances injected here are the ones that do the charging. On failure the service's error is
 * dropped, and the response comes back with ChargeResults left null.
 */
using Pelvenor.CourseMaterialsPortal.Business.AccountingService;
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Interactors.ChargeStudents;
using Pelvenor.CourseMaterialsPortal.Business.RegistrationService;
using Pelvenor.CourseMaterialsPortal.Business.Services;
using Pelvenor.CourseMaterialsPortal.Business.Services.Adoption;
using System.Threading.Tasks;
using CSharpFunctionalExtensions;
using global::UniverseLib.Service;
using System;
using Pelvenor.CourseMaterialsPortal.Business.Model;

namespace Pelvenor.CourseMaterialsPortal.Business.Tasks.ChargeTenPercent
{
    public class ChargeTenPercentTask : ITaskAsync<ChargeTenPercentTaskRequest, ChargeTenPercentTaskResponse>
    {
        private IAdoptionService _adoptionService;
        private IUniverseServiceClient _universeService;
        private CourseMaterialsModel _model;
        private IRegistrationService _registrationService;
        private CourseMaterialsPortalBusiness _business;
        private IInternationalService _internationalService;
        private IAccountingService _accountingService;
        private IChargeStudentService _chargeStudentService;        

        public ChargeTenPercentTask(IAdoptionService adoptionService, IChargeStudentService chargeStudentService, IUniverseServiceClient universeService, CourseMaterialsModel model, IRegistrationService registrationService, CourseMaterialsPortalBusiness business, IInternationalService internationalService, IAccountingService accountingService)
        {
            _chargeStudentService = chargeStudentService;
            _accountingService = accountingService;
            _internationalService = internationalService;
            _business = business;
            _registrationService = registrationService;
            _model = model;
            _universeService = universeService;
            _adoptionService = adoptionService;
        }

        public async Task<ChargeTenPercentTaskResponse> RunAsync(ChargeTenPercentTaskRequest request)
        {
            var semester = request.Semester;
            var blocks = request.Blocks;

            // Semester and Blocks go through unchanged, so the caller alone decides which blocks
            // are charged; nothing here checks them for null or emptiness.
            var response = await _chargeStudentService.ChargeStudentsAsync(semester, blocks, _internationalService, _universeService, _model, _business, _accountingService, _registrationService);
            
            // A failed result returns an empty response without the error text, so a null
            // ChargeResults is the only sign of failure the caller receives.
            if(response.IsSuccess == false)
            {
                return new ChargeTenPercentTaskResponse();
            }

            return new ChargeTenPercentTaskResponse()
            {
                ChargeResults = response.Value
            };
        }        
    }
}
