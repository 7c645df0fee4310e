using Pelvenor.CourseMaterialsPortal.Business.Model;
using System.Collections.Generic;

namespace Pelvenor.CourseMaterialsPortal.Business.Interactors.ChargeStudents
{
  public class ChargeStudentsResponse
  {
    /// <summary>
    /// List of results from the charges.
    /// </summary>
    public List<StudentToCharge> ChargeResults { get; set; }

    /// <summary>
    /// Number of successful charges
    /// </summary>
    public int CountGoodCharges { get; set; }

    /// <summary>
    /// Number of failed charges
    /// </summary>
    public int CountFailedCharges { get; set; }

    /// <summary>
    /// Summation of all successful charges.
    /// </summary>
    public decimal SumCharges { get; set; }

    /// <summary>
    /// Students skipped for an amount of zero or less. They are also counted in CountFailedCharges.
    /// </summary>
    public int CountInvalidChargeAmount { get; set; }
  }
}
