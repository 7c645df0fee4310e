/*
 * Holds a tax code with its tax amount, taxable amount and rate.
 */
namespace Pelvenor.UniverseLib.Model.Core.Transactions
{
    public class Tax
    {
        public string TaxCode { get; set; }
        public decimal TaxAmount { get; set; }
        public decimal TaxableAmount { get; set; }
        public decimal TaxRate { get; set; }
    }
}
