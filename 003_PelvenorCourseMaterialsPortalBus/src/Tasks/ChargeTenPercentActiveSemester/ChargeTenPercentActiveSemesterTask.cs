/*
 * Charges students for the active semester, choosing the blocks from the current date instead of
 * taking them from the request. RunAsync reads the semester configs from the adoption service and
 * picks blocks with GetBlocksToCharge. It then sends those blocks and the injected services to
 * ChargeStudentsAsync. The outcome comes back as a Result, so a failure keeps the service's error
 * instead of returning an empty response.
 */
using Pelvenor.CourseMaterialsPortal.Business.AccountingService;
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Interactors.ChargeStudents;
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.RegistrationService;
using Pelvenor.CourseMaterialsPortal.Business.Services;
using Pelvenor.CourseMaterialsPortal.Business.Services.Adoption;
using CSharpFunctionalExtensions;
using global::UniverseLib.Service;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Threading.Tasks;

namespace Pelvenor.CourseMaterialsPortal.Business.Tasks.ChargeTenPercentActiveSemester
{
    public class ChargeTenPercentActiveSemesterTask : ITaskAsync<ChargeTenPercentActiveSemesterTaskRequest, Result<ChargeTenPercentActiveSemesterTaskResponse>>
    {
        private IAdoptionService _adoptionService;
        private IUniverseServiceClient _universeService;
        private CourseMaterialsModel _model;
        private IRegistrationService _registrationService;
        private CourseMaterialsPortalBusiness _business;
        private IInternationalService _internationalService;
        private IAccountingService _accountingService;
        private IChargeStudentService _chargeStudentService;        

        public ChargeTenPercentActiveSemesterTask(IAdoptionService adoptionService, IChargeStudentService chargeStudentService, IUniverseServiceClient universeService, CourseMaterialsModel model, IRegistrationService registrationService, CourseMaterialsPortalBusiness business, IInternationalService internationalService, IAccountingService accountingService)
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

        public async Task<Result<ChargeTenPercentActiveSemesterTaskResponse>> RunAsync(ChargeTenPercentActiveSemesterTaskRequest request)
        {
            // This is local time, including the time of day, and it is compared directly with
            // SecondBlockStartDate, so the chosen blocks follow the server clock.
            var today = DateTime.Now;

            var semester = await GetActiveSemester();
            var blocks = GetBlocksToCharge(today, semester);

            // The service takes an array, so the list built by GetBlocksToCharge is copied into
            // one.
            var response = await _chargeStudentService.ChargeStudentsAsync(semester, blocks.ToArray(), _internationalService, _universeService, _model, _business, _accountingService, _registrationService);

            // On success the charge results are wrapped in a successful Result; otherwise the
            // service's error string is passed through unchanged.
            if(response.IsSuccess)
            {
                return Result.Success(new ChargeTenPercentActiveSemesterTaskResponse()
                {
                    ChargeResults = response.Value
                });
            }
            return Result.Failure<ChargeTenPercentActiveSemesterTaskResponse>(response.Error);
        }

        /// <summary>
        /// A null configs response throws, but a non-null response whose ActiveSemester is null is
        /// returned as null.
        /// </summary>
        private async Task<Semester> GetActiveSemester()
        {
            var semesterResponse = await _adoptionService.GetSemesterConfigsAsync();
            if(semesterResponse != null)
            {
                return semesterResponse.ActiveSemester;
            }

            throw new ArgumentNullException("Active Semester can not be null");
        }

        /// <summary>
        /// Before SecondBlockStartDate, or at any date when TermToUse ends in "4", the first and
        /// full blocks are charged; otherwise only the second block is. The else-if test always
        /// holds when it is reached, so the list is never empty. Example: a term ending in "4", run
        /// after the second block has started, still yields FirstBlock and FullBlock.
        /// </summary>
        private static List<Block> GetBlocksToCharge(DateTime today , Semester semester)
        {            
            var blocks = new List<Block>();            
            if (today < semester.SecondBlockStartDate || semester.TermToUse.EndsWith("4"))
            {
                blocks.Add(Block.FirstBlock);
                blocks.Add(Block.FullBlock);
            }
            else if (today >= semester.SecondBlockStartDate)
            {
                blocks.Add(Block.SecondBlock);
            }
            return blocks;
        }
    }
}
