/*
 * Describes a transaction fee with its code, double amount, text quantity, account, taxable flag
 * and optional tax detail.
 */
namespace Pelvenor.UniverseLib.Model.Core.Transactions
{
    public class Fee
    {
        public string Code { get; set; }
        public double Amount { get; set; }
        public string Description { get; set; }
        public string Quantity { get; set; }
        public string Account { get; set; }
        public bool Taxable { get; set; }
        public Tax Tax { get; set; }
    }
}
