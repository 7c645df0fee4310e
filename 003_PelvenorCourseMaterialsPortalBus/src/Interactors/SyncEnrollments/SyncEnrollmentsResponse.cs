/*
 * Empty response type for the enrollment sync request; it carries no data.
 */
namespace Pelvenor.CourseMaterialsPortal.Business.Interactors.SyncEnrollments;

public class SyncEnrollmentsResponse
{
}
