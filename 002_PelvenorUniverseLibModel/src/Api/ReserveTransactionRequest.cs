/*
 * Request carrying a single register number as an int.
 */
namespace Pelvenor.UniverseLib.Model.Api
{
  public class ReserveTransactionRequest
  {
    public int RegisterNumber { get; set; }
  }
}
