/*
 * Charges a fee to the students of a semester's blocks in three steps: a subsidized cut-off rate
 * is fetched, that rate steers the selection of students to charge, and the valid students are
 * handed with the fee to a charge handler. The fee is read through the Universe client given to
 * the constructor. The charge itself goes through the client passed to ChargeStudentsAsync, so the
 * two can be different instances.
 */
using System.Configuration;
using System.Linq;
using System.Threading;
using System.Threading.Tasks;
using CSharpFunctionalExtensions;
using Pelvenor.CourseMaterialsPortal.Business.AccountingService;
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Interactors.ChargeStudents;
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.RegistrationService;
using Pelvenor.CourseMaterialsPortal.Business.Services.Adoption;
using Pelvenor.CourseMaterialsPortal.Business.Tasks.GetStudentsToCharge;
using Pelvenor.CourseMaterialsPortal.Business.Tasks.GetSubsidizedCutOffRate;
using UniverseLib.Service;
using Fee = Pelvenor.UniverseLib.Model.Core.Transactions.Fee;

namespace Pelvenor.CourseMaterialsPortal.Business.Services
{
    /// <summary>
    /// Charges the ten-percent course-material fee to the subsidized students of a semester's blocks.
    /// </summary>
    public class ChargeStudentService : IChargeStudentService
    {
        /// <summary>
        /// Used only by GetTenPercentFeeAsync; ChargeStudentsAsync charges through its own
        /// universeService argument instead.
        /// </summary>
        private readonly IUniverseServiceClient _universeService;

        public ChargeStudentService(IUniverseServiceClient universeService)
        {
            _universeService = universeService;
        }

        /// <summary>
        /// Valid students (at or under the cap from the cut-off rate) are charged through
        /// ChargeStudentsHandler; with none, the result is a failure.
        /// </summary>
        public async Task<Result<ChargeStudentsResponse>> ChargeStudentsAsync(Semester semester, Block[] blocks,
            IInternationalService internationalService, IUniverseServiceClient universeService,
            CourseMaterialsModel model, CourseMaterialsPortalBusiness business,
            IAccountingService accountingService, IRegistrationService registrationService)
        {
            // The task request carries no data, and the returned rate is the only rate handed on
            // to the student selection below.
            var cutOffRate = await new GetSubsidizedCutOffRateTask(internationalService).RunAsync(new GetSubsidizedCutOffRateTaskRequest());
            // Only the Valid students of this response are used below.
            var students = await new GetStudentsToChargeTask(model, business, accountingService, registrationService, cutOffRate.Rate)
                .RunAsync(new GetStudentsToChargeRequest { Semester = semester, Blocks = blocks });
            // This check runs before the fee lookup, so a run with no one to charge never asks the
            // Universe API for the fee.
            if (!students.Valid.Any())
            {
                return Result.Failure<ChargeStudentsResponse>("No students to charge");
            }

            // The fee is fetched once per run, and the same Fee object goes into the request for
            // every valid student.
            var request = new ChargeStudentsRequest(students.Valid, await GetTenPercentFeeAsync(), new ChargeStudentConsolePresenter());
            // No cancellation token is passed through, so nothing in this method can stop the
            // handler once it starts.
            return await new ChargeStudentsRequest.ChargeStudentsHandler(universeService).Handle(request, CancellationToken.None);
        }

        /// <summary>
        /// The fee whose id the TenPercentFeeId setting names, from the Universe API.
        /// </summary>
        public async Task<Fee> GetTenPercentFeeAsync()
        {
            // The setting is read on every call. A missing key gives null from AppSettings, and
            // that null is then passed on as the fee id.
            return await _universeService.GetFeeAsync(ConfigurationManager.AppSettings["TenPercentFeeId"]);
        }
    }
}
