/*
 * Response pairing an integer register identifier with a string transaction identifier.
 */
namespace Pelvenor.UniverseLib.Model.Api
{
  public class ReserveTransactionResponse
  {
    public int RegisterId { get; set; }

    public string TransactionId { get; set; }
  }
}
