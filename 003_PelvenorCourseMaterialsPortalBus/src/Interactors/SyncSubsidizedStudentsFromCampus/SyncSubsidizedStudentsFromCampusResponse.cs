/*
 * Empty response. Its successful Result only signals that every term was processed.
 */
namespace Pelvenor.CourseMaterialsPortal.Business.Interactors.SyncSubsidizedStudentsFromCampus
{
    public class SyncSubsidizedStudentsFromCampusResponse
    {
        public SyncSubsidizedStudentsFromCampusResponse()
        {
        }
    }

}
