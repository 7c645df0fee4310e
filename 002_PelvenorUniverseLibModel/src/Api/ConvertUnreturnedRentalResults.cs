/*
 * Carries no data; its only member is an empty public constructor.
 */
namespace Pelvenor.UniverseLib.Model.Api
{
  public class ConvertUnreturnedRentalResults
  {
    public ConvertUnreturnedRentalResults()
    {
    }
  }
}
