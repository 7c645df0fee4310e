/*
 * Works out which terms and course blocks a run should process, using the semester configuration
 * from IAdoptionService. GetWorkItems yields two work items per semester (full plus first block,
 * and second block) for the active semester and each open semester. Flags on each item say whether
 * drops are still allowed or adds should be reported. GetWorkItemForCharging returns a single item
 * for the active semester only and picks its blocks by whether the second block has started.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Threading.Tasks;
using Pelvenor.CourseMaterialsPortal.Business.Common;
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.Services;
using CSharpFunctionalExtensions;

namespace Pelvenor.CourseMaterialsPortal.Business.Factories
{
    public class WorkItemFactory
    {
        public async Task<List<WorkItem>> GetWorkItems(IAdoptionService service)
        {
            var semesterModel = await service.GetSemesterConfigsAsync();
            var workItems = new List<WorkItem>();
            var today = DateTime.Now;

            if (semesterModel.ActiveSemester != null)
            {
                var workItemToAdd = CheckSemesterForWork(today, semesterModel.ActiveSemester);
                if (workItemToAdd.Any()) workItems.AddRange(workItemToAdd);
            }

            // An open semester with the same TermToUse as the active one is skipped, so that term
            // is not listed twice.
            foreach (var semester in semesterModel.OpenList)
            {
                if (semesterModel.ActiveSemester != null)
                {
                    if (semesterModel.ActiveSemester.TermToUse == semester.TermToUse)
                        continue;
                }

                var workItemToAdd = CheckSemesterForWork(today, semester);
                if (workItemToAdd.Any()) workItems.AddRange(workItemToAdd);
            }

            return workItems;
        }

        public async Task<Result<WorkItem>> GetWorkItemForCharging(IAdoptionService service)
        {
            var semesterModel = await service.GetSemesterConfigsAsync();

            // No active semester yields a failed Result rather than an exception.
            if (semesterModel.ActiveSemester == null)
                return Result.Failure<WorkItem>("Nothing to process");

            var returnVal = new WorkItem();
            returnVal.Term = semesterModel.ActiveSemester.TermToUse;
            // While the second block's start date is today or later, only the full and first
            // blocks are charged; from the next day on, the second block is added too. With a
            // start on day 10, day 10 gives two blocks and day 11 gives three.
            returnVal.Blocks = semesterModel.ActiveSemester.SecondBlockStartDate.Date >= DateTime.Now.Date
                ? new List<Model.Block>() { Block.FullBlock, Block.FirstBlock }.ToArray()
                : new List<Model.Block>() {Block.FirstBlock, Block.FullBlock, Block.SecondBlock}.ToArray();

            return Result.Success(returnVal);
        }

        private List<WorkItem> CheckSemesterForWork(DateTime today,
            Services.Adoption.Semester semester)
        {
            var list = new List<WorkItem>();


            var firstBlock = new WorkItem(semester.TermToUse, Block.FullBlock, Block.FirstBlock);
            var secondBlock = new WorkItem(semester.TermToUse, Block.SecondBlock);

            // The time part is dropped first, so the add/drop window ends at 23:59:59 on the
            // add/drop date. Inside the window drops are allowed; otherwise adds are reported.
            if (today.Between(
                semester.RegistrationStartDate.Date,
                semester.AddDropDate.Date.AddHours(23.0).AddMinutes(59.0).AddSeconds(59.0)))
            {
                firstBlock.AllowDrops = true;
                firstBlock.ReportAdds = false;
            }
            else
            {
                firstBlock.AllowDrops = false;
                firstBlock.ReportAdds = true;
            }

            // Only an upper bound applies here: any time up to 23:59:59 on the second-block
            // add/drop date allows drops.
            if (today <= semester.SecondBlockAddDropDate.Date.AddHours(23.0).AddMinutes(59.0).AddSeconds(59.0))
            {
                secondBlock.AllowDrops = true;
                secondBlock.ReportAdds = false;
            }
            else
            {
                secondBlock.AllowDrops = false;
                secondBlock.ReportAdds = true;
            }

            list.Add(firstBlock);
            list.Add(secondBlock);

            return list;
        }

    }
}
