/*
 * Empty result type; the charge run returns nothing through it.
 */
namespace Pelvenor.CourseMaterialsPortal.Business.Interactors.ChargeSubsidizedStudents
{
  public class ChargeSubsidizedStudentsResponse
  {
  }
}
