/*
 * Carries the code, tracking and transaction numbers, part number, SKU, price, link and vendor of
 * a digital item in a charge.
 */
namespace Pelvenor.UniverseLib.Model.Core.Transactions
{
    public class ChargeItemDigital
    {
        public string Code { get; set; }
        public string TrackingNumber { get; set; }
        public string IsbnPartNumber { get; set; }
        public string SKU { get; set; }
        public double Price { get; set; }
        public string Url { get; set; }
        public string Vendor { get; set; }
        public string TransactionNumber { get; set; }
    }
}
