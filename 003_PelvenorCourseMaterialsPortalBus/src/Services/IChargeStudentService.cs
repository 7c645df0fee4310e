/*
 * Declares the student charging step as a contract whose callers pass in every service and model
 * it uses on each call, plus a separate lookup for a fee.
 */
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Interactors.ChargeStudents;
using Pelvenor.CourseMaterialsPortal.Business.Services.Adoption;
using System.Threading.Tasks;
using Pelvenor.CourseMaterialsPortal.Business.AccountingService;
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.RegistrationService;
using CSharpFunctionalExtensions;
using UniverseLib.Service;
using Fee = Pelvenor.UniverseLib.Model.Core.Transactions.Fee;

namespace Pelvenor.CourseMaterialsPortal.Business.Services
{
    public interface IChargeStudentService
    {
        /// <summary>
        /// The Result wrapper lets a failure come back as a value that callers check before reading
        /// the response.
        /// </summary>
        Task<Result<ChargeStudentsResponse>> ChargeStudentsAsync(Semester semester, Block[] blocks,
            IInternationalService internationalService, IUniverseServiceClient universeService,
            CourseMaterialsModel model, CourseMaterialsPortalBusiness business,
            IAccountingService accountingService, IRegistrationService registrationService);
        Task<Fee> GetTenPercentFeeAsync();
    }
}
