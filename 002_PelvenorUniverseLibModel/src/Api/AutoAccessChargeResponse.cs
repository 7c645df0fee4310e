/*
 * Reports a charge run in three lists: full results for charged accounts and bare identifiers for
 * failed and skipped ones.
 */
using System.Collections.Generic;

namespace Pelvenor.UniverseLib.Model.Api
{
  public class AutoAccessChargeResponse
  {
    /// <summary>
    /// The lists start empty, so callers can add and enumerate without null checks.
    /// </summary>
    public AutoAccessChargeResponse()
    {
      this.AccountsCharged = new List<AccountChargeResult>();
      this.FailedAccounts = new List<string>();
      this.SkippedAccounts = new List<string>();
    }

    public List<AccountChargeResult> AccountsCharged { get; set; }

    public List<string> FailedAccounts { get; set; }

    public List<string> SkippedAccounts { get; set; }
  }

  public class AccountChargeResult
  {
    public AccountChargeResult()
    {
    }

    /// <summary>
    /// Copies the student reference number, charge account and VstId and converts the double
    /// TransactionTotal to decimal; pos and its PointOfSale must be non-null.
    /// </summary>
    public AccountChargeResult(PointOfSaleServiceModel pos)
    {
      this.INumber = pos.PointOfSale.StudentReferenceNumber;
      this.AccountCharged = pos.PointOfSale.ChargeAccount;
      this.PosVstId = pos.VstId;
      this.Total = System.Convert.ToDecimal(pos.TransactionTotal);
    }

    public string INumber { get; set; }

    public string AccountCharged { get; set; }

    public string PosVstId { get; set; }

    public decimal Total { get; set; }
  }
}
